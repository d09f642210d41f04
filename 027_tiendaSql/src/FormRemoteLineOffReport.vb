' Loads remote order detail rows into two dataset tables and lets the user requery the main table
' by date range, by shop or as totals. It can also export the grid to Excel, wipe the remote table
' after a typed confirmation, and pass a date-range SQL fragment to the supplier split form. The
' inited flag is set only after a load or refill, so the shop combo box does not query while the
' form is still being populated. The two-date control supplies the range for every date-based
' query.
Imports DORVOLIO
Imports DORVOLIO.Components
Namespace tienda_Sql
Public Class FormRemoteLineOffReport

    ''' <summary>
    ''' Validate and EndEdit commit the focused control and the row being edited before Update
    ''' writes the table's changes; without them that last edit would not be sent.
    ''' </summary>
    Private Sub OrderDetailsRemoteBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.OrderDetailsRemoteBindingSource.EndEdit()
        Me.OrderDetailsRemoteTableAdapter.Update(Me.JalvitiaDataSet.OrderDetailsRemote)

    End Sub

    Private Sub FormRemoteLineOffReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        Me.OrderDetailsRemote1TableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote1)
        Me.OrderDetailsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote)
        UcTwoDates1.Btn查询按钮 = ButtonOrderMonthF
        ' Set last in Load, so selection changes raised while the tables fill do not reach the
        ' shop query.
        inited = True
    End Sub


    Private Sub RemoteShopNumberComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RemoteShopNumberComboBox.SelectedIndexChanged
        If inited Then
            ' When the setting is off, the rows are filtered by shop alone. When it is on, the
            ' shop filter is also bounded by the FirstSecond of the first date and the LastSecond
            ' of the second.
            If Not My.Settings.RemoteSQLnoOrderByDate Then
                Me.OrderDetailsRemoteTableAdapter.FillBy(Me.JalvitiaDataSet.OrderDetailsRemote, RemoteShopNumberComboBox.Text)
            Else
                Dim date2 = UcTwoDates1.GetDates
                Me.OrderDetailsRemoteTableAdapter.FillByShop(Me.JalvitiaDataSet.OrderDetailsRemote, date2(0).FirstSecond, date2(1).LastSecond, RemoteShopNumberComboBox.Text)
            End If
        End If
    End Sub

    Private Sub ButtonOrderMonthF_Click(sender As Object, e As EventArgs) Handles ButtonOrderMonthF.Click

        ' The secondary table is always refilled in full, while the main table follows the chosen
        ' range.
        Me.OrderDetailsRemote1TableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote1)
        Dim date2 = UcTwoDates1.GetDates
        ' The checkbox chooses the split query over the plain two-date query; both use the same
        ' bounds.
        If CheckBox1.Checked Then
            Me.OrderDetailsRemoteTableAdapter.FillBy2DatesSplit(Me.JalvitiaDataSet.OrderDetailsRemote, date2(0).FirstSecond, date2(1).LastSecond)
        Else
            Me.OrderDetailsRemoteTableAdapter.FillBy2Dates(Me.JalvitiaDataSet.OrderDetailsRemote, date2(0).FirstSecond, date2(1).LastSecond)
        End If
        inited = True
    End Sub

    Private Sub ButtonPrn_Click(sender As Object, e As EventArgs) Handles ButtonPrn.Click
        ' Only the exact "es-ES" value gets the Spanish file name; any other value falls to the
        ' else branch. Both names end with the current date and time in default text form.
        If My.Settings.Language = "es-ES" Then
            DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, OrderDetailsRemoteDataGridView, "informe_offline- " & DateTime.Now, 1, False, False, False, False, "", Nothing)
        Else
            DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, OrderDetailsRemoteDataGridView, "离线报表- " & DateTime.Now, 1, False, False, False, False, "", Nothing)
        End If
    End Sub

    Dim inited As Boolean = False
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.OrderDetailsRemote1TableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote1)
        Me.OrderDetailsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote)
        inited = True
    End Sub
#Disable Warning CA1508 ' 避免死条件代码
    Private Sub ButtonDelAll_Click(sender As Object, e As EventArgs) Handles ButtonDelAll.Click
#Enable Warning CA1508 ' 避免死条件代码
        Try

            If My.Settings.Language = "es-ES" Then
                ' The truncate runs only if the typed text equals the code shown in the prompt.
                ' Cancel returns an empty string, so nothing is deleted. Both tables are then
                ' refilled so the grids show the emptied data.
                If InputBox("¿Está seguro que desea borrar los datos remotos?" & vbLf & vbCr & "Por favor, introduzca el código de confirmación 1688", " borrar los datos remotos") = "1688" Then
                    ModuleMain.SQL_quiry1("TRUNCATE table  OrderDetailsRemote", False, False)
                    Me.OrderDetailsRemote1TableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote1)
                    Me.OrderDetailsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote)
                    inited = True
                End If
            Else
                If InputBox("你确定要清除远程数据吗?" & vbLf & vbCr & "请输入确认码 1688", "清除远程数据") = "1688" Then
                    ModuleMain.SQL_quiry1("TRUNCATE table  OrderDetailsRemote", False, False)
                    Me.OrderDetailsRemote1TableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote1)
                    Me.OrderDetailsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.OrderDetailsRemote)
                    inited = True
                End If
            End If

        Catch ex As Exception
            ' A failed truncate or refill is reported in a message box instead of ending the
            ' handler.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The flag is cleared around FillByTotal so that selection changes from the refill do not
        ' start a shop query.
        inited = False
        Me.OrderDetailsRemoteTableAdapter.FillByTotal(Me.JalvitiaDataSet.OrderDetailsRemote)
        inited = True
    End Sub

    Private Sub ButtonSup2Excel_Click(sender As Object, e As EventArgs) Handles ButtonSup2Excel.Click
        ' The split form is closed before its fields are set and it is shown again, so it opens
        ' with the new range.
        FormSplitOrdersBySup.Close()
        Dim date2 = UcTwoDates1.GetDates
        ' This is a SQL fragment for the split form, built from the dates' culture-independent ISO text.
        Dim select1 = " BETWEEN '" & date2(0).FirstSecond.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "' AND '" & date2(1).LastSecond.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "'"
        ' The form receives the BETWEEN fragment, ready to follow a column name in its SQL.
        FormSplitOrdersBySup.cupdate2sql = select1
        ' This is a display label made from the two picker dates joined by a hyphen.
        FormSplitOrdersBySup.cupdate2 = UcTwoDates1.DateTimePickerMonthF.Value.Date.ToString + "-" + UcTwoDates1.DateTimePickerMonthF_end.Value.Date.ToString


        FormSplitOrdersBySup.Show()
    End Sub
End Class
End Namespace
