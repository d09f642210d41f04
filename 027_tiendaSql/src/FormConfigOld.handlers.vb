Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Partial Public Class FormConfigOld

    ' The handlers of the settings dialog. Most of its controls are bound to My.Settings in the
    ' designer; these handlers fill the lists that are not, keep the settings they stand for, and
    ' run the dialog's tools (test print, customer display and cash drawer, database backup and
    ' clean-up, registration).

    ''' <summary>The values of ComboBoxLanguage's items, in order (Chinese, Spanish, English).</summary>
    Private Shared ReadOnly 语言 As String() = {"", "es-ES", "en"}
    ''' <summary>True while Load fills the lists, so their handlers store nothing.</summary>
    Private 加载中 As Boolean = True
    ''' <summary>True once a setting was changed on the dialog; closing keeps it, Cancel drops it.</summary>
    Private 已修改 As Boolean

    ''' <summary>The folder of the database backups (ButtonBack, ButtonRestore, ButtonDelFile).</summary>
    Private ReadOnly Property 备份目录 As String
        Get
            Return Path.Combine(AppPath, "Bakup", "DB")
        End Get
    End Property

    Private Sub FormConfigOld_Load(sender As Object, e As EventArgs) Handles Me.Load
        加载中 = True
        Try
            StockNameTableAdapter.Fill(jalvitiaDataSet.StockName)
        Catch ex As Exception
        End Try
        ComboBoxLanguage.SelectedIndex = Math.Max(0, Array.IndexOf(语言, My.Settings.Language))
        ComboBoxDate.SelectedIndex = Math.Max(0, Math.Min(My.Settings.DateFormat, ComboBoxDate.Items.Count - 1))
        Dim lang As Integer
        Integer.TryParse(My.Settings.PrintTicketLang1, lang)
        ComboBoxTicketLang1.SelectedIndex = Math.Max(0, Math.Min(lang, ComboBoxTicketLang1.Items.Count - 1))
        TaxTypeComboBox.SelectedIndex = Math.Max(0, Math.Min(My.Settings.DefaultTaxType, TaxTypeComboBox.Items.Count - 1))
        If My.Settings.DefaultAlmacen > 0 Then ComboBoxDefaultAlmacen.SelectedValue = My.Settings.DefaultAlmacen
        DSP_ComboBoxCashCom.Items.Clear()
        DSP_ComboBoxCashCom.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        DSP_ComboBoxCashCom.Items.Add("USB")
        DSP_ComboBoxCashCom.Text = My.Settings.CashCom
        If App.serviceProvider IsNot Nothing Then TextBoxREG_ID.Text = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)().appSetting.localuuid
        ButtonREG.Enabled = TextBoxREG_Name.TextLength > 0 AndAlso TextBoxREG_Key.TextLength > 0
        GroupBox9.Enabled = Not RadioButtonAll.Checked
        列出备份()
        加载中 = False
        已修改 = False
    End Sub

    Private Sub FormConfigOld_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If 已修改 Then My.Settings.Save()
    End Sub

    ''' <summary>Esc closes the dialog as Cancel does.</summary>
    Private Sub FormConfigOld_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then ButtonCancel.PerformClick()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Validate()
        My.Settings.Save()
        已修改 = False
        Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        My.Settings.Reload()
        已修改 = False
        Close()
    End Sub

#Region "Settings"

    ''' <summary>The check boxes and the cash drawer bound to a setting: the dialog has changes to keep.</summary>
    Private Sub 设置_Changed(sender As Object, e As EventArgs) Handles CheckBoxAutobak.CheckedChanged, CheckBoxFacturaNoStock.CheckedChanged,
        CheckBoxPrint.CheckedChanged, CheckBoxProductID.CheckedChanged, CheckBoxTicketChn.CheckedChanged, CheckBoxUnicodeTicket.CheckedChanged,
        ComboBoxCashDrawer.SelectedIndexChanged, TextBoxFoot1.TextChanged, TextBoxAdress.TextChanged, TextBoxCity.TextChanged,
        TextBoxCompanyName2.TextChanged, TextBoxFax.TextChanged, TextBoxPhone.TextChanged, TextBoxPostalCode.TextChanged, TextBoxRegion.TextChanged
        If Not 加载中 Then 已修改 = True
    End Sub

    ''' <summary>The A4 printer is chosen only when A4 printing is on.</summary>
    Private Sub CheckBoxPrnA4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPrnA4.CheckedChanged
        PrintA4ComboBox.Enabled = CheckBoxPrnA4.Checked
        If Not 加载中 Then 已修改 = True
    End Sub

    Private Sub ComboBoxLanguage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxLanguage.SelectedIndexChanged
        If 加载中 OrElse ComboBoxLanguage.SelectedIndex < 0 Then Return
        My.Settings.Language = 语言(Math.Min(ComboBoxLanguage.SelectedIndex, 语言.Length - 1))
        已修改 = True
    End Sub

    Private Sub ComboBoxDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxDate.SelectedIndexChanged
        If 加载中 OrElse ComboBoxDate.SelectedIndex < 0 Then Return
        My.Settings.DateFormat = ComboBoxDate.SelectedIndex
        已修改 = True
    End Sub

    Private Sub ComboBoxTicketLang1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTicketLang1.SelectedIndexChanged
        If 加载中 OrElse ComboBoxTicketLang1.SelectedIndex < 0 Then Return
        My.Settings.PrintTicketLang1 = CStr(ComboBoxTicketLang1.SelectedIndex)
        已修改 = True
    End Sub

    Private Sub TaxTypeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TaxTypeComboBox.SelectedIndexChanged
        If 加载中 OrElse TaxTypeComboBox.SelectedIndex < 0 Then Return
        My.Settings.DefaultTaxType = TaxTypeComboBox.SelectedIndex
        已修改 = True
    End Sub

    Private Sub ComboBoxDefaultAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxDefaultAlmacen.SelectedIndexChanged
        If 加载中 OrElse ComboBoxDefaultAlmacen.SelectedValue Is Nothing OrElse Not IsNumeric(ComboBoxDefaultAlmacen.SelectedValue) Then Return
        My.Settings.DefaultAlmacen = CInt(ComboBoxDefaultAlmacen.SelectedValue)
        已修改 = True
    End Sub

    Private Sub DSP_ComboBoxCashCom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DSP_ComboBoxCashCom.SelectedIndexChanged
        If 加载中 Then Return
        My.Settings.CashCom = DSP_ComboBoxCashCom.Text
        已修改 = True
    End Sub

    ''' <summary>Enter in a field of the shop's data goes on to the next field.</summary>
    Private Sub 公司资料_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBoxAdress.KeyUp, TextBoxCity.KeyUp, TextBoxCompanyName.KeyUp,
        TextBoxCompanyName2.KeyUp, TextBoxFax.KeyUp, TextBoxPhone.KeyUp, TextBoxPostalCode.KeyUp, TextBoxRegion.KeyUp
        If e.KeyCode = Keys.Enter Then SelectNextControl(CType(sender, Control), True, True, True, True)
    End Sub

    ''' <summary>The label stands for the line width of the ticket beside it.</summary>
    Private Sub Label53_Click(sender As Object, e As EventArgs) Handles Label53.Click
        TextBoxPrnOneLineWordsN.Focus()
    End Sub

    ''' <summary>The A4 invoice's format (FormConfigA4Factura), beside the albarán/factura print options.</summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        FormConfigA4Factura.Show()
    End Sub

    ''' <summary>The network ticket printer (FormConfigPi: its IP and port), beside the direct-print port of the ticket.</summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        FormConfigPi.ShowDialog()
    End Sub

#End Region

#Region "Ticket header, customer display and cash drawer"

    ''' <summary>A test page of the ticket's header and foot on the default printer.</summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim texto = String.Join(vbNewLine, {TextBoxCompanyName.Text, TextBoxCompanyName2.Text, TextBoxAdress.Text,
            TextBoxPostalCode.Text & " " & TextBoxCity.Text & " " & TextBoxRegion.Text, TextBoxPhone.Text & " " & TextBoxFax.Text, TaxNoTextBox.Text, "", TextBoxFoot1.Text})
        Using f As New Font("Courier New", 9)
            e.Graphics.DrawString(texto, f, Brushes.Black, e.MarginBounds)
        End Using
        e.HasMorePages = False
    End Sub

    Private Sub DSP_ButtonTestDisp_Click(sender As Object, e As EventArgs) Handles DSP_ButtonTestDisp.Click
        Validate()
        客显接口.SendSerialData2(DSP_TextBoxTestDisp.Text)
    End Sub

    ''' <summary>Opens the cash drawer on the chosen serial port (ESC p).</summary>
    Private Sub DSP_ButtonTestCashCom_Click(sender As Object, e As EventArgs) Handles DSP_ButtonTestCashCom.Click
        Try
            Using port = My.Computer.Ports.OpenSerialPort(DSP_ComboBoxCashCom.Text, 9600)
                port.Write(Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250))
            End Using
        Catch ex As Exception
            MsgBox(DSP_ComboBoxCashCom.Text & " " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Registration"

    Private Sub TextBoxREG_Changed(sender As Object, e As EventArgs) Handles TextBoxREG_Key.TextChanged, TextBoxREG_Name.TextChanged
        ButtonREG.Enabled = TextBoxREG_Name.TextLength > 0 AndAlso TextBoxREG_Key.TextLength > 0
    End Sub

    ''' <summary>Keeps the name and key (REG, NAME); the program reads its edition from them at the next start.</summary>
    Private Sub ButtonREG_Click(sender As Object, e As EventArgs) Handles ButtonREG.Click
        Validate()
        My.Settings.Save()
        Text = 主界面流程.系统标题("")
    End Sub

    ''' <summary>The machine's number, asked for with the key, to the clipboard.</summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs)
        If TextBoxREG_ID.TextLength > 0 Then Clipboard.SetText(TextBoxREG_ID.Text)
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)
        If TextBox2010MBID.TextLength > 0 Then Clipboard.SetText(TextBox2010MBID.Text)
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs)
        TextBoxREG_Key.Focus()
    End Sub

#End Region

#Region "Database"

    Private Sub 列出备份()
        ComboBoxDBbakList.Items.Clear()
        If Directory.Exists(备份目录) Then
            ComboBoxDBbakList.Items.AddRange(Directory.GetFiles(备份目录, "*.bak").Select(Function(f) Path.GetFileName(f)).OrderByDescending(Function(f) f).ToArray())
        End If
        If ComboBoxDBbakList.Items.Count > 0 Then ComboBoxDBbakList.SelectedIndex = 0
    End Sub

    ''' <summary>A full backup of the program's database into Bakup\DB (the server writes the file).</summary>
    Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
        Try
            Directory.CreateDirectory(备份目录)
            Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("", con) With {.CommandTimeout = 600}
                con.Open()
                cmd.CommandText = "BACKUP DATABASE [" & con.Database.Replace("]", "]]") & "] TO DISK = @file"
                cmd.Parameters.AddWithValue("@file", Path.Combine(备份目录, con.Database & "_" & Now.ToString("yyyyMMddHHmmss") & ".bak"))
                cmd.ExecuteNonQuery()
            End Using
            列出备份()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>The program's database back to the chosen backup (the other users are put out first).</summary>
    Private Sub ButtonRestore_Click(sender As Object, e As EventArgs) Handles ButtonRestore.Click
        If ComboBoxDBbakList.SelectedIndex < 0 Then Return
        If MsgBox(ComboBoxDBbakList.Text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Ok Then Return
        Try
            Dim csb As New SqlConnectionStringBuilder(ConPublic.ConnectionString)
            Dim db = "[" & csb.InitialCatalog.Replace("]", "]]") & "]"
            csb.InitialCatalog = "master"
            ConPublic.Close()
            SqlConnection.ClearAllPools()
            Using con As New SqlConnection(csb.ConnectionString), cmd As New SqlCommand("ALTER DATABASE " & db & " SET SINGLE_USER WITH ROLLBACK IMMEDIATE; RESTORE DATABASE " & db & " FROM DISK = @file WITH REPLACE; ALTER DATABASE " & db & " SET MULTI_USER", con) With {.CommandTimeout = 600}
                cmd.Parameters.AddWithValue("@file", Path.Combine(备份目录, ComboBoxDBbakList.Text))
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonDelFile_Click(sender As Object, e As EventArgs) Handles ButtonDelFile.Click
        If ComboBoxDBbakList.SelectedIndex < 0 Then Return
        Try
            File.Delete(Path.Combine(备份目录, ComboBoxDBbakList.Text))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        列出备份()
    End Sub

    ''' <summary>A copy of the product pictures (Bakup\Photo, or the pictures folder of the settings) beside the backups.</summary>
    Private Sub ButtonIMG_Click(sender As Object, e As EventArgs) Handles ButtonIMG.Click
        Dim fotos = If(My.Settings.ProductsPicPath.Length > 0, My.Settings.ProductsPicPath, Path.Combine(AppPath, "Bakup", "Photo"))
        Try
            My.Computer.FileSystem.CopyDirectory(fotos, Path.Combine(备份目录, "Photo_" & Now.ToString("yyyyMMdd")), True)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>A copy of the products table inside the database (Products_Bak_…), as the program's connector makes it.</summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        MsgBox(SQL_quiry1("SELECT * INTO Products_Bak_" & Now.ToString("yyyyMMddHHmmss") & " FROM Products", False, True))
    End Sub

    Private Sub ButtonSQL1_Click(sender As Object, e As EventArgs) Handles ButtonSQL1.Click
        FormConfigDB.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        FormSpaceInfo.Show()
    End Sub

    Private Sub ButtonUpdateQueryReorderLevelZero_Click(sender As Object, e As EventArgs) Handles ButtonUpdateQueryReorderLevelZero.Click
        SQL_quiry1("UPDATE Products SET ReorderLevel = 0", False, True)
    End Sub

    ''' <summary>All of the clean-up's kinds checked, or none when all were.</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim boxes = GroupBox3.Controls.OfType(Of CheckBox)().ToList()
        Dim todos = boxes.All(Function(c) c.Checked)
        boxes.ForEach(Sub(c) c.Checked = Not todos)
    End Sub

    ''' <summary>The dates of GroupBox9 bound the clean-up unless it takes the whole time.</summary>
    Private Sub RadioButtonAll_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAll.CheckedChanged
        GroupBox9.Enabled = Not RadioButtonAll.Checked
    End Sub

    ''' <summary>The clean-up between the dates of GroupBox9.</summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        RadioButtonCusTim.Checked = True
        ButtonClearDates.PerformClick()
    End Sub

    ''' <summary>
    ''' Deletes the data of the kinds checked (sales, purchases, expenses, customer payments), of the
    ''' whole time or between the dates; stock sets every product's stock to 0.
    ''' </summary>
    Private Sub ButtonClearDates_Click(sender As Object, e As EventArgs) Handles ButtonClearDates.Click
        If MsgBox(ButtonClearDates.Text, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) <> MsgBoxResult.Ok Then Return
        清除数据(CheckBoxXiaoshou.Checked, CheckBoxJinhuo.Checked, CheckBoxFeiyong.Checked, CheckBoxDaijinquan.Checked, CheckBoxKucun.Checked)
    End Sub

    Friend Sub 清除数据(销售 As Boolean, 进货 As Boolean, 费用 As Boolean, 付款 As Boolean, 库存 As Boolean)
        Dim 全部 = RadioButtonAll.Checked
        Dim sql As New List(Of String)
        Dim 期间 = Function(col As String) If(全部, "", " WHERE " & col & " >= @desde AND " & col & " < @hasta")
        If 销售 Then
            sql.Add("DELETE FROM [Order Details] WHERE OrderID IN (SELECT OrderID FROM Orders" & 期间("OrderDate") & ")")
            sql.Add("DELETE FROM Orders" & 期间("OrderDate"))
        End If
        If 进货 Then
            sql.Add("DELETE FROM [Purchase Details] WHERE OrderID IN (SELECT OrderID FROM Purchase" & 期间("OrderDate") & ")")
            sql.Add("DELETE FROM Purchase" & 期间("OrderDate"))
        End If
        If 费用 Then sql.Add("DELETE FROM ExpenseIncome" & 期间("[Date]"))
        If 付款 Then sql.Add("DELETE FROM CustomerPay" & 期间("PayDate"))
        If 库存 Then sql.Add("UPDATE Products SET UnitsInStock = 0")
        If sql.Count = 0 Then Return
        Try
            Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand(String.Join("; ", sql), con)
                cmd.Parameters.AddWithValue("@desde", DateTimePickerStart.Value.Date)
                cmd.Parameters.AddWithValue("@hasta", DateTimePickerEnd.Value.Date.AddDays(1))
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
End Namespace
