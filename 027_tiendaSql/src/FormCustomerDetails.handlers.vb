Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.IO
Imports DORVOLIO.vb
Imports FreeSql.DataAnnotations
Imports Microsoft.VisualBasic.CompilerServices
Imports Newtonsoft.Json
Imports DORVOLIO.winformCtrl
Imports DORVOLIO.Models.Entity
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports FreeSql
Imports Microsoft.Extensions.Logging

Namespace tienda_Sql
Partial Class FormCustomerDetails

    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    ' The handlers of this form, as its other version FormCustomerDetails20 has them.

    Private Sub CustomersBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Customer ID 1 is read-only unless EnableEditDefaultCustomer is on. In that case the save
        ' returns without writing or touching err_save. The label text must parse as a number.
        If CDbl(CustomerIDLabel1.Text) = 1 And My.Settings.EnableEditDefaultCustomer = False Then
            Exit Sub
        End If

        Try

            ' Validate and EndEdit push any pending control edit into objOne; without them the
            ' last field typed before saving would not reach the insert or update below.
            Me.Validate()
            Me.CustomersBindingSource.EndEdit()

            ' A new record is inserted when objOne has no ID yet, or when 新加 is set because the
            ' form opened without Edit_CustomerID. Otherwise the whole row is updated from objOne.
            If objOne.CustomerID = 0 OrElse 新加 Then
                objOne.CustomerID = CInt(_state.fsql.Insert(Of DORVOLIO.Models.Entity.Customers) _
                 .AppendData(objOne).ExecuteIdentity)
                新加 = False
            Else
                _state.fsql.Update(Of DORVOLIO.Models.Entity.Customers) _
                 .SetSource(objOne) _
                 .ExecuteAffrows
            End If
            ' err_save is cleared as soon as the local write succeeds. ButtonOK_Click reads it
            ' right after PerformClick to decide whether to close. Errors in the remote copy below
            ' never set it.
            err_save = False
            Try
                ' The remote copy runs only when Sync is set (new customer with OrdersPunto on)
                ' and a VIP ID was entered. It always inserts and never updates.
                If Sync = True And TextBoxVIP.TextLength > 0 Then
                    Dim _db As New SqlClient.SqlConnection
                    _db.ConnectionString = ConnectionString_Punto()
                    ' If the remote connection string is the same as the local one, the copy is
                    ' skipped, because the local write already stored this customer.
                    If _db.ConnectionString = ConPublic.ConnectionString Then
                        Exit Sub
                    End If
                    _db.Open()
                    Dim MyCmd As New SqlClient.SqlCommand
                    MyCmd.Connection = _db
                    ' CommandTimeout is in seconds, so this allows 600000 s for the insert.
                    MyCmd.CommandTimeout = 600000
                    Try
                        MyCmd.CommandText = "INSERT INTO [Customers] (VIPID,TaxNumber,TaxType,CompanyName,ContactName,Phone,PriceType,Discount,ConsumerOnOrder,Address,AddressNumber,City,Region,PostalCode,Fax,Remark,HomePage,ConsumerOnPurchase) "

                        MyCmd.CommandText = MyCmd.CommandText & " VALUES(@VIPID,@TaxNumber,@TaxType,@CompanyName,@ContactName,@Phone,@PriceType,@Discount,@ConsumerOnOrder,@Address,@AddressNumber,@City,@Region,@PostalCode,@Fax,@Remark,@HomePage,@ConsumerOnPurchase)"
                        MyCmd.Parameters.AddWithValue("@VIPID", TextBoxVIP.Text)
                        MyCmd.Parameters.AddWithValue("@TaxNumber", TaxNumberTextBox.Text)
                        ' TaxType is sent as the combo index, so "0" means the first entry. It
                        ' would be "-1" if nothing were selected, which ButtonOK_Click tries to
                        ' prevent.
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
                        ' The remote Remark gets the current time (in the local culture format),
                        ' the machine name and 当前用户.UidPublic appended. This marks the row as
                        ' added from this station.
                        MyCmd.Parameters.AddWithValue("@Remark", RemarkTextBox.Text & Now() & " [异地添加](" & System.Environment.MachineName & ")" & 当前用户.UidPublic)
                        MyCmd.Parameters.AddWithValue("@HomePage", HomePageRichTextBox.Text)
                        MyCmd.Parameters.AddWithValue("@ConsumerOnPurchase", TextBoxADD.Text)
                        MyCmd.CommandType = CommandType.Text
                        MyCmd.ExecuteScalar()
                        Sync = False
                    Catch ex As Exception

                    End Try
                    ' Insert errors are swallowed by the inner Catch, so the connection is still
                    ' closed after a failed insert.
                    _db.Close()
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' Any failure in the local write keeps the form open, because err_save stays True.
            MsgBox("编辑客户错误." & vbCrLf & ex.Message)
            err_save = True
        End Try
    End Sub

    Private Sub FormCustomerDetails_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FormCustomerDetails_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FormCustomerDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        刷新()
    End Sub

    ''' <summary>
    ''' 刷新 sets up lists, permissions and the bound record. Edit mode loads Edit_CustomerID;
    ''' otherwise the form starts a new customer.
    ''' </summary>
    Private Sub 刷新()
        DORVOLIO.winformCtrl.setBackColor(Me, "CustomerBG")
        LinkLabel1.Visible = (My.Settings.CusLogEnable)


        Dim RegionAutoFill = load_configLocalStr("RegionAutoFill", "地区自动填充", "默认", "configLocal")
        ListBoxRegionAutoFill.Text = RegionAutoFill

        ' A value not listed here leaves both region combo lists as they were.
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
        ' The VIP ID is editable only with ReportHide, DelDB or EmployEditVIPID.
        TextBoxVIP.Enabled = ReportHide Or DelDB Or EmployEditVIPID
        ButtonADD.Enabled = ReportHide Or DelDB
        TextBox1.Visible = My.Settings.OrdersPunto
        Label4.Visible = My.Settings.OrdersPunto
        If My.Settings.OrdersPunto Then
            ConsumerOnOrderTextBox.Width = DiscountTextBox.Width
        End If
        StringTableAdapter.Fill(JalvitiaDataSet._String)
        ' The stored setting (False until it is set): when it is true, only ReportHide users may
        ' edit the discount.
        If load_configLocal("ReportHideEditCusDto", "只有ReportHide用户可以编辑客户折扣", False, "configLocal") Then
            If Not ReportHide Then
                DiscountTextBox.Enabled = False
            End If
        End If
        Try
            ' The binding source gets its object once, the customer read or the new one: Mono's
            ' binding source keeps showing the first object it was given.
            If Edit_CustomerID <> 0 Then
                objOne = _state.fsql.Select(Of DORVOLIO.Models.Entity.Customers) _
                 .Where(Function(a) a.CustomerID = Edit_CustomerID) _
                 .ToOne
                ' Edit_CustomerID is cleared so the next opening starts a new customer unless the
                ' caller sets it again.
                Edit_CustomerID = Nothing
                CustomersBindingSource.DataSource = objOne
                If CDbl(CustomerIDLabel1.Text) = 1 And My.Settings.EnableEditDefaultCustomer = False Then
                    BindingNavigatorDeleteItem.Enabled = False
                    ButtonOK.Enabled = False
                    CustomersBindingNavigator.Enabled = False
                    TabControl1.Enabled = False
                End If
            Else
                CustomersBindingSource.DataSource = objOne
                新加 = True
                If My.Settings.OrdersPunto Then
                    Sync = True
                End If
                Timer1.Enabled = True
            End If
            ' Focus and the order-total lookup are deferred to TimerFocus. Focusing a control
            ' during Load has no effect before the form is shown.
            TimerFocus.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
            ButtonOK.Enabled = False
            CustomersBindingNavigator.Enabled = False
        End Try

        新绑定()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Order matters: the region fill choice is saved, text is upper-cased, tax type is defaulted
    ''' or forced, then saved. The form closes only if the save succeeded.
    ''' </summary>
    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        save_configLocalStr("RegionAutoFill", ListBoxRegionAutoFill.Text, "", "configLocal")

        Try
            TextBoxTaxNumberAtt.Text = TextBoxTaxNumberAtt.Text.ToUpper()
            ComboBoxRegion.Text = ComboBoxRegion.Text.ToUpper()
            TextBoxCountry.Text = TextBoxCountry.Text.ToUpper()

        Catch ex As Exception

        End Try

        Try
            If String.IsNullOrEmpty(LabelTaxType.Text) Then
                LabelTaxType.Text = CStr(My.Settings.DefaultTaxType)
                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If

            ' The label text is compared with the integer setting through implicit conversion.
            ' When LockTaxStyle is on, any other tax type is replaced by the default after a
            ' warning.
            If My.Settings.LockTaxStyle And (LabelTaxType.Text <> My.Settings.DefaultTaxType) Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("El cliente antes de impuestos de los mecanismos y sistemas, como el mecanismo de impuestos no es obligatorio el uso del mecanismo de impuestos por defecto", MsgBoxStyle.Exclamation, "sistemas de tax")

                Else
                    MsgBox("本客户税收机制和系统预设税收机制不一样，强制使用默认税收机制。", MsgBoxStyle.Exclamation, "税收机制")

                End If

                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If
        Catch ex As Exception

        End Try
        ' With nothing selected, the default tax type is applied through SelectedValue. Otherwise
        ' the label mirrors the index, so the bound tax type is the index as text.
        If TaxTypeComboBox.Text Is Nothing Or TaxTypeComboBox.SelectedIndex = -1 Then
            TaxTypeComboBox.SelectedValue = My.Settings.DefaultTaxType
        Else
            LabelTaxType.Text = TaxTypeComboBox.SelectedIndex.ToString()
        End If
        ' PerformClick runs the save synchronously, so err_save is current on the next line.
        CustomersBindingNavigatorSaveItem.PerformClick()
        If err_save = True Then
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' In these handlers, Enter moves to the next control and Up moves to the previous one by
    ''' sending Tab or Shift+Tab to the active window.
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

    Private Sub ConsumerOnOrderTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ConsumerOnOrderTextBox.KeyDown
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
            ' Need-to-pay equals order total minus prepaid, e.g. 120.50 - 20 = 100.50. Non-numeric
            ' input leaves the previous result. It is recomputed only when the prepaid text
            ' changes.
            TextBoxNeedPay.Text = Convert.ToString(Convert.ToDecimal(ConsumerOnOrderTextBox.Text.ToString) - Convert.ToDecimal(PrepaidTextBox.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ButtonTestTax_Click(sender As Object, e As EventArgs) Handles ButtonTestTax.Click
        ' Disposing the default instance makes the next ShowDialog open a fresh FormTestTax.
        FormTestTax.ShowDialog()
        FormTestTax.Dispose()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        AttachTaxCheckBox.Checked = False
    End Sub

    Private Sub TimerFocus_Tick(sender As Object, e As EventArgs) Handles TimerFocus.Tick
        TimerFocus.Enabled = False
        Try
            If My.Settings.OrdersPunto Then
                Dim ConsumerOnOrdering As Double
                ConsumerOnOrdering = Convert.ToDouble(CustomersTableAdapter.ScalarQueryConsumerOnOrderByCID(Convert.ToInt32(CustomerIDLabel1.Text)))
                ' The order total is rounded to a whole number (banker's rounding: 256.5 becomes
                ' 256), then integer-divided by OrderPuntoRate, e.g. 258 \ 10 = 25. A rate of zero
                ' throws, which is caught, and TextBox1 keeps its text.
                ConsumerOnOrdering = Convert.ToInt64(ConsumerOnOrdering) \ Convert.ToInt64(My.Settings.OrderPuntoRate)
                TextBox1.Text = Int(ConsumerOnOrdering).ToString()
            End If
        Catch ex As Exception

        End Try
        CompanyNameTextBox.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            改变图片ToolStripMenuItem.PerformClick()
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别")
        End Try

    End Sub

    Private Sub 复制到剪贴板ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 复制到剪贴板ToolStripMenuItem.Click
        Try
            ' An empty picture box makes SetImage throw; the message is shown to the user.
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
        If img Is Nothing Then Exit Sub
        SaveFileDialog.FileName = CompanyNameTextBox.Text
        If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The picture is always written as JPEG, whatever extension the user chose.
            img.Save(SaveFileDialog.FileName, Imaging.ImageFormat.Jpeg)
        End If
        SaveFileDialog.Dispose()
    End Sub

    Private Sub 改变图片ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 改变图片ToolStripMenuItem.Click
        Try
            If OpenFileDialogIMG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Errors from an unreadable image format are swallowed and the old picture stays.
                ' A file that cannot be opened reaches the outer message.
                Dim Sr As New System.IO.FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try
                    Try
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
            OpenFileDialogIMG.Dispose()
        Catch ex As Exception
            MsgBox("文件不存在或者格式不能识别")
        End Try
    End Sub

    Private Sub CompanyNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles CompanyNameTextBox.TextChanged

    End Sub

    Private Sub RemarkTextBox_TextChanged(sender As Object, e As EventArgs) Handles RemarkTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The city list drops down on focus and is closed again in LostFocus.
    ''' </summary>
    Private Sub ComboBoxCity_GotFocus(sender As Object, e As EventArgs) Handles ComboBoxCity.GotFocus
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

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If My.Settings.Language = "es-ES" Then

            Try
                Dim ms As String
                ms = InputBox("Introduzca el código de gestión", "--", , )
                If ms = My.Settings.CustomerManageCode Then
                    PrepaidTextBox.ReadOnly = False
                    ConsumerOnOrderTextBox.ReadOnly = False
                    TextBoxNeedPay.ReadOnly = False
                End If
            Catch ex As Exception

            End Try
            Exit Sub
        End If

        Try
            Dim ms As String
            ms = InputBox("请输入管理代码", "--", , )
            If ms = My.Settings.CustomerManageCode Then
                PrepaidTextBox.ReadOnly = False
                ConsumerOnOrderTextBox.ReadOnly = False
                TextBoxNeedPay.ReadOnly = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Try
            If TaxTypeComboBox.SelectedIndex = -1 Then
                TaxTypeComboBox.SelectedIndex = My.Settings.DefaultTaxType
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TaxTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxTypeComboBox.SelectedIndexChanged

    End Sub

    Private Sub Label3_TextChanged(sender As Object, e As EventArgs) Handles LabelTaxType.TextChanged
        Try
            If DORVOLIO.Tools.IsNumeric(LabelTaxType.Text, False) Then
                TaxTypeComboBox.SelectedIndex = LabelTaxType.Text
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CustomerVIP = TextBoxVIP.Text
        FormCusVIP.Show()
    End Sub

    Private Sub ButtonADD_Click(sender As Object, e As EventArgs) Handles ButtonADD.Click
        If VIP_puntoserver_online = True And Me.TextBoxVIP.TextLength > 0 Then


            Dim con2 As New SqlConnection
            con2.ConnectionString = ConnectionString_Punto
            If con2.ConnectionString <> ConPublic.ConnectionString Then
                MsgBox("需要同步远程主机信息.按确定开始同步")
                con2.Open()
                Dim comm2 As New SqlCommand
                comm2.Connection = con2
                comm2.CommandTimeout = 600000

                Try

                    comm2.Parameters.AddWithValue("@VIPID", Me.TextBoxVIP.Text)
                    comm2.CommandText = " select HomePage from  Customers    WHERE   (VIPID =  @VIPID)"
                    Dim remoteHomePage As String = ""
                    Try
                        remoteHomePage = comm2.ExecuteScalar
                        If remoteHomePage.Length > 0 Then
                            Me.HomePageRichTextBox.Text = remoteHomePage
                        End If
                    Catch ex As Exception When Not TypeOf ex Is SqlException

                    End Try
                    comm2.CommandText = " select ConsumerOnPurchase from  Customers    WHERE   (VIPID =  @VIPID)"
                    Dim remotePrepaid As String = ""
                    Try
                        remotePrepaid = CDbl(comm2.ExecuteScalar)
                        If remotePrepaid.Length > 0 Then
                            Me.TextBoxADD.Text = remotePrepaid
                        End If
                    Catch ex As Exception When Not TypeOf ex Is SqlException

                    End Try
                Catch ex As Exception
                    con2.Close()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try

                con2.Close()


            End If


        End If

        Dim prompt As String = "请输入充值金额"
        Dim title As String = "充值"
        If My.Settings.Language = "es-ES" Then
            prompt = "Introduzca la cantidad de recarga"
            title = "recarga"
        End If
        Dim prepaidTotal As Double = 0
        Try
            If Me.TextBoxADD.Text.Length > 0 Then
                prepaidTotal = Convert.ToDouble(Me.TextBoxADD.Text)
            End If

        Catch ex As Exception

        End Try

        Try
            Dim recharge As Decimal = Convert.ToDecimal(InputBox(prompt, title, "0"))
            prepaidTotal += recharge
            Dim oldHome As String = Me.HomePageRichTextBox.Text
            Try

                If Me.HomePageRichTextBox.Text.Length = 0 Then
                    Me.HomePageRichTextBox.Text = Now.ToString.PadRight(21, " ") & " 初始充值:" & recharge & " " & My.Settings.Sys_Default_Currency2 & String.Format("{0}", PCNameAndUid()) & vbNewLine &
                     "-------------------------------------------------------------"
                Else
                    Me.HomePageRichTextBox.Text &= vbNewLine & Now.ToString.PadRight(21, " ") & " 充值:" & recharge & " " & My.Settings.Sys_Default_Currency2 & String.Format("{0}", PCNameAndUid()) & vbNewLine &
                        "".PadRight(21, " ") & " 预付费总额为:" & prepaidTotal & " " & My.Settings.Sys_Default_Currency2 & vbNewLine &
                     "-------------------------------------------------------------"
                End If
                Try
                    If VIP_puntoserver_online = True And Me.TextBoxVIP.TextLength > 0 Then
                        Dim puntoDb As IFreeSql = fsql_Punto()
                        Try
                            puntoDb.Update(Of Customers).Set(Function(x) x.ConsumerOnPurchase + recharge).Set(Function(x) x.LastPurchaseDate = Now).Set(Function(x) x.HomePage = Me.HomePageRichTextBox.Text).Where(Function(a) a.VIPID = Me.TextBoxVIP.Text AndAlso a.VIPID.Length > 0).ExecuteAffrows()
                            puntoDb.Insert(Of OrdersRemoteVIP).AppendData(New OrdersRemoteVIP() With {.CustomerID = VIPID, .EmployeeID = 当前用户.Username, .OrderDate = Now, .RequiredDate = Now, .ShipAddress = Environment.MachineName, .Remark = "存入" & FormatNumber_SaleDiamelBits(recharge) & "到客户预付款." & "  操作员 " & 当前用户.UidPublic, .Subtotal = recharge}).ExecuteAffrows()
                        Catch ex As Exception
                            Throw
                        End Try
                    End If
                Catch ex As Exception
                    VIP_puntoserver_online = False
                    Me.HomePageRichTextBox.Text = oldHome
                    prepaidTotal -= recharge
                    MsgBox(ex.Message)
                End Try
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

        Me.TextBoxADD.Text = prepaidTotal.ToString
    End Sub

    Private Sub ButtonADDAdress_Click(sender As Object, e As EventArgs) Handles ButtonADDAdress.Click

        FormCustomers_Adress.cid = Me.CustomerIDLabel1.Text
        FormCustomers_Adress.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim dialog As New CustomerDetailsHomePageDialog
        dialog.Text &= " " & Me.CompanyNameTextBox.Text
        dialog.HomePageRichTextBox.Text = Me.HomePageRichTextBox.Text
        dialog.Show()

    End Sub

    Private Sub TextBoxVIP_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxVIP.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.CompanyNameTextBox.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            Me.CompanyNameTextBox.Focus()
        End If
    End Sub

    Private Sub TextBoxVIP_LostFocus(sender As Object, e As EventArgs) Handles TextBoxVIP.LostFocus
        If Me.TextBoxVIP.TextLength > 0 Then
            Dim buttonText As String = Button3.Text
            Button3.ForeColor = Color.Red
            Button3.Text = "稍等..."
            Dim storedVIPID As String = SQL_quiry1(" select [VIPID] from  Customers    WHERE   CustomerID =  " & CustomerIDLabel1.Text & " and DATALENGTH([VIPID])>0", True, False)
            If VIP_puntoserver_online Then

                Try
                    Dim companyName As String = ""
                    Try
                        companyName = SQL_quiry(ConnectionString_Punto, " select [CompanyName] from  Customers    WHERE   (VIPID =  '" & Me.TextBoxVIP.Text.Replace("'", "''") & "')", True)
                        If companyName.Length > 0 And companyName <> Me.CompanyNameTextBox.Text Then
                            MsgBox("远程主机已存在此VIP卡号。  客户名 : " & vbNewLine & companyName)
                            Me.TextBoxVIP.SelectAll()
                            Me.TextBoxVIP.Text = storedVIPID
                            Me.TextBoxVIP.Focus()
                            Button3.ForeColor = Color.Black
                            Button3.Text = buttonText
                            Exit Sub
                        End If
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try
            End If

            Try
                Dim companyName As String = SQL_quiry1(" select [CompanyName] from  Customers    WHERE   VIPID =  '" & Me.TextBoxVIP.Text.Replace("'", "''") & "' and DATALENGTH([VIPID])>0", True, False)
                If companyName.Length > 0 And companyName <> Me.CompanyNameTextBox.Text Then
                    MsgBox("已存在此VIP卡号。 客户名 : " & vbNewLine & companyName)
                    Me.TextBoxVIP.SelectAll()
                    Me.TextBoxVIP.Text = storedVIPID
                    Me.TextBoxVIP.Focus()
                    Button3.ForeColor = Color.Black
                    Button3.Text = buttonText
                    Exit Sub
                End If

            Catch ex As Exception

            End Try
            Button3.ForeColor = Color.Black
            Button3.Text = buttonText
        End If
    End Sub

    Private Sub TextBoxVIP_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxVIP.MouseClick
        If Not Me.TextBoxVIP.Enabled Then
            MsgBox("需要编辑单据权限或者查看内部报表权限才能操作。")
        End If
    End Sub

    Private Sub TextBoxVIP_TextChanged(sender As Object, e As EventArgs) Handles TextBoxVIP.TextChanged
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            FormCusLog.Cname = Me.CompanyNameTextBox.Text
            FormCusLog.cid = Me.CustomerIDLabel1.Text
            FormCusLog.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        '获取积分
        Try


            If My.Settings.PuntoEnCode Then
                MsgBox("积分:" & Me.RemarkTextBox.Text.Replace("A", "1").Replace("B", "2").Replace("C", "3").Replace("D", "4").Replace("E", "5").Replace("F", "6").Replace("G", "7").Replace("H", "8").Replace("I", "9").Replace("J", "0"))
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBoxEMP_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBoxEMP.MouseClick
        If DialogSelEmp.ShowDialog = DialogResult.OK Then
            Try
                Me.TextBoxEMP.Text = DialogSelEmp.ConfigDataGridView.Rows(DialogSelEmp.ConfigDataGridView.CurrentCell.RowIndex).Cells("EmployeeID").Value.ToString
            Catch ex As Exception
                MsgBox("Error  " & ex.Message)
            End Try

        End If
        DialogSelEmp.Dispose()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        '获取折扣组
        If TabControl1.SelectedIndex = 1 Then
            Dim discountGroup As String = SQL_quiry1("SELECT  dbo.fn_parsejson(Customers.fjson, N'DG')   FROM  [Customers] where [CustomerID]=" & CustomerIDLabel1.Text, True, False)
            If DORVOLIO.Tools.IsNumeric(discountGroup, False) Then
                If CInt(discountGroup) > 0 Then
                    LabelDG.Text = "折扣组 ： " & discountGroup
                    LabelDG.Visible = True
                End If
            End If
        End If

    End Sub

    Private Sub LabelDG_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LabelDG.LinkClicked
        CustomersBindingNavigatorSaveItem.PerformClick()
        Dim jsonForm As New FormCusJson
        jsonForm.Edit_CustomerID = CustomerIDLabel1.Text
        If jsonForm.ShowDialog = DialogResult.Yes Then
            Me.objOne = _state.fsql.Select(Of Customers).Where(Function(a) a.CustomerID = Convert.ToInt32(jsonForm.Edit_CustomerID)).ToOne
        End If
        jsonForm.Dispose()
    End Sub

    Private Sub ButtonUseBirthdayGift_Click(sender As Object, e As EventArgs) Handles ButtonUseBirthdayGift.Click
        ' Pending edits are saved first, so the raw SQL update below is not followed by an unsaved
        ' form state.
        Me.CustomersBindingNavigatorSaveItem.PerformClick()
        ' The label is converted to an integer before it is joined into the SQL text. A
        ' non-numeric label throws here, and GETDATE() stamps the database server's time.
        SQL_quiry1("update Customers set UseBirthdayGift=GETDATE() where [CustomerID]=" + Convert.ToInt32(CustomerIDLabel1.Text).ToString(), True, False)
        ' Reload so objOne holds the UseBirthdayGift value just written rather than the earlier
        ' copy.
        Me.objOne = _state.fsql.Select(Of Customers)().Where(Function(a) a.CustomerID = Convert.ToInt32(CustomerIDLabel1.Text)).ToOne()
        MsgBox("ok")
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' 当选择列表项的方法发生变化时 同时设置国际化代码
    ''' </summary>
    Private Sub ComboBoxRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxRegion.SelectedIndexChanged
        Try
            ' This relies on both combo boxes listing regions in the same order. An out-of-range
            ' index is swallowed and leaves the ISO selection unchanged.
            If ComboBoxRegionISO.Items IsNot Nothing Then ComboBoxRegionISO.SelectedIndex = ComboBoxRegion.SelectedIndex
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This runs on LostFocus, not TextChanged. Empty fields are accepted, and the late-bound
    ''' sender needs Option Strict Off.
    ''' </summary>
    Private Sub TextBoxEmail_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.LostFocus, TextBox5.LostFocus, TextBoxEmail.LostFocus, TextBox7.LostFocus
        If sender.text.length > 0 Then
            If ClassTools.IsEmail(sender.text) = False Then
                MsgBox("Email格式不合法!", , "系统提示")
                ' Focus returns to the invalid field, so the user stays there until it is fixed or
                ' cleared.
                sender.focus()
            End If
        End If
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Reload only on 确定. Unsaved edits are discarded.
        If MsgBoxDS("刷新会丢失本次更改,确认吗?", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = 对话框结果.确定 Then
            Me.刷新()
        End If
    End Sub

    Private Sub btnStar0_Click(sender As Object, e As EventArgs) Handles btnStar0.Click
        Dim k As String = ""
        ' Removes one star, e.g. "★★★" becomes "★★". Empty text stays empty because the loop runs
        ' zero times.
        For index = 1 To TextBox8.Text.Length - 1
            k = k + "★"
        Next
        TextBox8.Text = k
    End Sub

    Private Sub btnStar1_Click(sender As Object, e As EventArgs) Handles btnStar1.Click
        Dim k As String = ""
        ' Adds one star with no upper limit, e.g. "★★" becomes "★★★".
        For index = 1 To TextBox8.Text.Length + 1
            k = k + "★"
        Next
        TextBox8.Text = k
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) _
    Handles BindingNavigatorDeleteItem.Click
        Try
            Dim customerId As Integer = Convert.ToInt32(CustomerIDLabel1.Text)
            ' Deletion is blocked only when linked records exist and CustomerDisableDel is on.
            If _reportService.客户关联单据(customerId) > 0 AndAlso _公共.appSetting.CustomerDisableDel Then
                If My.Settings.Language = "es-ES" Then
                    MsgBox("Los clientes tienen cuentas asociadas y no se pueden eliminar!", vbInformation)
                Else
                    MsgBox("客户有关联账目,不能删除!", vbInformation)
                End If
                Exit Sub
            End If
            ' Customer 1 is the default customer and is never deleted.
            If customerId <> "1" Then
                If My.Settings.Language = "es-ES" Then
                    If MsgBox("Seguro Eliminar que selecion?", vbYesNo, "Cliente") = vbNo Then Exit Sub
                Else
                    If MsgBox("确认删除?", vbYesNo) = vbNo Then Exit Sub
                End If
                ' The form closes only if exactly one row was removed. Otherwise it stays open
                ' with no message.
                If _state.fsql.Delete(Of Customers)().Where(Function(t) t.CustomerID = customerId) _
                .ExecuteAffrows() = 1 Then
                    MsgBox("OK")
                    Me.Close()
                End If
            Else
                If My.Settings.Language = "es-ES" Then
                    MsgBox("El Cliente defecto no puede eliminar.")
                Else
                    MsgBox("默认客户不能删除。")
                End If
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    ''' <summary>
    ''' objOne must be loaded before binding. UUID is bound with Never, so edits in that box never
    ''' reach objOne.
    ''' </summary>
    Public Sub 新绑定()
        Try

            绑定设置项String(Me.TextBoxUUID, "UUID", objOne, System.Windows.Forms.DataSourceUpdateMode.Never)

            绑定设置项String(Me.TextBoxCompanyNameII, "CompanyNameII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxPhoneII, "PhoneII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressII, "AddressII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxCityII, "CityII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxRegionII, "RegionII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxPostalCodeII, "PostalCodeII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxTaxNumberII, "TaxNumberII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressNumberII, "AddressNumberII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxAddressFloorRoomII, "AddressFloorRoomII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项String(Me.TextBoxCountryII, "CountryII", objOne, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)

        Finally

        End Try
    End Sub

End Class
End Namespace
