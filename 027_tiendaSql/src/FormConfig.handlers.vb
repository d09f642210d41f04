Namespace tienda_Sql
Partial Public Class FormConfig

    ' The handlers of the newer settings screen. Its InitializeComponent is not in the first
    ' commit, so the controls stay unmade until it is; each handler does what the same control
    ' does on FormConfigOld and UcOrdersSettings, whose designers keep its setting and text, or
    ' where neither has it, what the link of that name and text does on the sync screens.

    ''' <summary>The values of ComboBoxLanguage's items, in order (Chinese, Spanish, English).</summary>
    Private Shared ReadOnly 语言 As String() = {"", "es-ES", "en"}

    ''' <summary>The date format of the tickets and lists (DateFormat), with today's date shown in it.</summary>
    Private Sub B0011_DateShowFormat_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles B0011_DateShowFormat_ComboBox.SelectedIndexChanged
        If B0011_DateShowFormat_ComboBox.SelectedIndex < 0 Then Return
        My.Settings.DateFormat = B0011_DateShowFormat_ComboBox.SelectedIndex
        Select Case My.Settings.DateFormat
            Case 1
                B0012_DateShowFormatEfec_Label.Text = Now.ToShortDateString()
            Case 2
                B0012_DateShowFormatEfec_Label.Text = Now.ToLongDateString()
            Case Else
                B0012_DateShowFormatEfec_Label.Text = Now.ToString("d/M/yyyy  H:mm")
        End Select
    End Sub

    Private Sub B00192_OrderF8NoShowEveryThing_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles B00192_OrderF8NoShowEveryThing_CheckBox.CheckedChanged
        My.Settings.OrderF8NoShowEveryThing = B00192_OrderF8NoShowEveryThing_CheckBox.Checked
    End Sub

    ''' <summary>"启用带税率的预售单 Proforma".</summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        My.Settings.OrderPeditoCONiva = CheckBox10.Checked
    End Sub

    ''' <summary>The screen in the language chosen.</summary>
    Private Sub ButtonLang_Click(sender As Object, e As EventArgs) Handles ButtonLang.Click
        If ComboBoxLanguage.SelectedIndex >= 0 Then My.Settings.Language = 语言(Math.Min(ComboBoxLanguage.SelectedIndex, 语言.Length - 1))
        ClassLanguageHelper.ChangeLanguage(Me, My.Settings.Language)
    End Sub

    ''' <summary>A month of this year as the dates of the clean-up.</summary>
    Private Sub ComboBoxMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxMes.SelectedIndexChanged
        If ComboBoxMes.SelectedIndex < 0 OrElse ComboBoxMes.SelectedIndex > 11 Then Return
        Dim desde As New Date(Now.Year, ComboBoxMes.SelectedIndex + 1, 1)
        DateTimePickerStart.Value = desde
        DateTimePickerEnd.Value = desde.AddMonths(1).AddDays(-1)
    End Sub

    ''' <summary>
    ''' The clean-up of the kinds checked between the dates. This screen's ButtonClearDates has no
    ''' handler, so the work is FormConfigOld's (清除数据), given these dates.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If MsgBox(Button6.Text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Ok Then Return
        Using f As New FormConfigOld
            f.RadioButtonCusTim.Checked = True
            f.DateTimePickerStart.Value = DateTimePickerStart.Value
            f.DateTimePickerEnd.Value = DateTimePickerEnd.Value
            f.清除数据(CheckBoxXiaoshou.Checked, CheckBoxJinhuo.Checked, CheckBoxFeiyong.Checked, CheckBoxDaijinquan.Checked, CheckBoxKucun.Checked)
        End Using
    End Sub

    ''' <summary>The A4 invoice's format (FormConfigA4Factura).</summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        FormConfigA4Factura.Show()
    End Sub

    ''' <summary>The settings kept as they stand.</summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Validate()
        My.Settings.Save()
    End Sub

    Private Sub Label53_Click(sender As Object, e As EventArgs) Handles Label53.Click
        TextBoxPrnOneLineWordsN.Focus()
    End Sub

    Private Sub Label72_Click(sender As Object, e As EventArgs) Handles Label72.Click
        NumericUpDown6.Focus()
    End Sub

    ''' <summary>"销售折扣规则".</summary>
    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        FormOrdersDiscuntRule.Show()
    End Sub

    ''' <summary>
    ''' On FormConfigOld this link sits with the ticket printer's settings: the ticket's page, a page
    ''' of the sale settings (B00TabControlSale, on TabPageOrders, as UcOrdersSettings holds it).
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        B00TabControlSale.SelectedTab = TabPagePrinterTicket
        TabControl1.SelectedTab = TabPageOrders
    End Sub

    ''' <summary>On FormConfigOld this link sits with the registration: its page.</summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        TabControl1.SelectedTab = TabPageREG
    End Sub

    ''' <summary>The test print of the ticket printer (btnPrnTest stands on another page, where PerformClick does nothing).</summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        btnPrnTest_Click(btnPrnTest, EventArgs.Empty)
    End Sub

    ''' <summary>The pictures of the nested categories (FormProductCatalogPhotoAdmin).</summary>
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        FormProductCatalogPhotoAdmin.Show()
    End Sub

    ''' <summary>The ticket's page of the sale settings (as LinkLabel2).</summary>
    Private Sub LinkLabelConfigTicket_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelConfigTicket.LinkClicked
        B00TabControlSale.SelectedTab = TabPagePrinterTicket
        TabControl1.SelectedTab = TabPageOrders
    End Sub

    ''' <summary>"NvLogo图片工具下载": the download the main menu's add-on of the same name opens.</summary>
    Private Sub LinkLabel图片工具下载_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel图片工具下载.LinkClicked
        FormMainMenu.小票打印机NVLogo图片工具下载ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>This computer's clock set to the database server's.</summary>
    Private Sub LinkSyncDateTime_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkSyncDateTime.LinkClicked
        Dim ahora As Date
        If Date.TryParse(SQL_quiry1("SELECT CONVERT(nvarchar(19), GETDATE(), 120)", True), ahora) Then
            Try
                Microsoft.VisualBasic.DateAndTime.Today = ahora.Date
                Microsoft.VisualBasic.DateAndTime.TimeOfDay = ahora
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>The local settings page is built the first time it is opened.</summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        If LocalSettings1 IsNot Nothing AndAlso TabControl1.SelectedTab IsNot Nothing AndAlso TabControl1.SelectedTab.Contains(LocalSettings1) AndAlso LocalSettings1.TabControl1.TabCount = 0 Then
            LocalSettings1.绑定本地设置()
        End If
    End Sub

    ''' <summary>"测试": the shop's head and a cut on the ticket printer.</summary>
    Private Sub btnPrnTest_Click(sender As Object, e As EventArgs) Handles btnPrnTest.Click
        FormTicketLPT.发送(My.Settings.CompanyName & vbCrLf & My.Settings.Adress & vbCrLf & My.Settings.Phone & vbCrLf & Now & vbCrLf & "TEST" & vbCrLf & vbCrLf & vbCrLf & Chr(29) & "V" & Chr(1), My.Settings.PrinterForNetwork)
    End Sub

End Class
End Namespace
