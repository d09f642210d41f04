' Handles editing and clipboard import for the purchase entry grid dgv录入. When a user code is
' typed into a row, the product is looked up into dgv商品查找 and its first match is copied into the
' row. If nothing matches, a remote name and price lookup is offered, and a background thread
' fills the product's purchase total. Pasting splits the clipboard text into lines and adds that
' many rows, then processes them on the UI thread through a worker thread that only invokes 粘贴; a
' timer polls that thread and runs 执行添加 once it stops. While a paste runs, the shared flag
' procceing and the visible stop buttons keep the per-cell lookups and post-edit caret moves out
' of the way.
Imports System.Windows.Forms.ComboBox
Imports System.Data.SqlClient
Imports System.Threading
Imports Newtonsoft.Json
Imports Microsoft.Extensions.Logging

Imports DORVOLIO.vb
Imports DORVOLIO.Extensions

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills an empty cell of the current row from the row above, choosing the rule by the name of
    ''' column ColID. The first row is returned unchanged because it has no row above. The
    ''' collection passed in is changed in place and returned.
    ''' </summary>
    Private Function 自动编号(单据行 As DataGridViewCellCollection, ColID As Integer) As DataGridViewCellCollection

        If dgv录入.CurrentCell.RowIndex = 0 Then Return 单据行

        Dim 上1行 As DataGridViewCellCollection = dgv录入.Rows(dgv录入.CurrentCell.RowIndex - 1).Cells

        ' A Nothing value makes .ToString throw, so the outer Catch handles the null case with the
        ' same fill as an empty string. The code is the row above plus 1; if that fails, it is
        ' UserCodeLabel1's text plus 1. With late binding, "1005" + 1 gives 1006.
        If 单据(ColID).Name = "UserCode" Then
            Try
                Dim over = 单据行("UserCode").Value.ToString

                If 单据行("UserCode").Value.ToString.Length = 0 Then
                    Try
                        单据行("UserCode").Value = 上1行("UserCode").Value + 1
                    Catch ex As Exception
                        单据行("UserCode").Value = Me.UserCodeLabel1.Text + 1
                    End Try
                End If

            Catch ex As Exception
                Try
                    单据行("UserCode").Value = 上1行("UserCode").Value + 1
                Catch ex1 As Exception
                    单据行("UserCode").Value = Me.UserCodeLabel1.Text + 1
                End Try

            End Try

        ElseIf 单据(ColID).Name = "BarCode" Then
            Dim cu As DataGridViewRow = dgv录入.Rows(dgv录入.CurrentCell.RowIndex) '上一个单元格
            ' Same scheme as UserCode, but the fallback base is Label2's text.
            Try
                Dim over = 单据行("BarCode").Value.ToString

                If 单据行("BarCode").Value.ToString.Length = 0 Then

                    Try

                        单据行("BarCode").Value = 上1行("BarCode").Value + 1
                    Catch ex As Exception
                        单据行("BarCode").Value = Me.Label2.Text + 1

                    End Try

                End If


            Catch ex As Exception

                Try

                    单据行("BarCode").Value = 上1行("BarCode").Value + 1

                Catch ex2 As Exception
                    单据行("BarCode").Value = Me.Label2.Text + 1

                End Try

            End Try
            cu = Nothing
        ElseIf 单据(ColID).Name = "ProductName" Then

            Dim cu As DataGridViewRow = dgv录入.Rows(dgv录入.CurrentCell.RowIndex) '上一个单元格
            Try
                Dim value As String = ""
                If 单据行("ProductName").Value IsNot Nothing Then
                    value = 单据行("ProductName").Value.ToString

                End If
                ' Only a Nothing name triggers the prompt; an empty string is left as it is. The
                ' InputBox suggests the name from the row above, with a Spanish or Chinese caption
                ' chosen by My.Settings.Language. If the prompt or the row above fails, the name
                ' above is copied.
                If 单据行("ProductName").Value Is Nothing Then

                    Try
                        If My.Settings.Language = "es-ES" Then
                            单据行("ProductName").Value = InputBox("Numbre", "Numbre", 上1行("ProductName").Value)
                        Else
                            单据行("ProductName").Value = InputBox("名称", "名称", 上1行("ProductName").Value)
                        End If

                    Catch ex As Exception
                        单据行("ProductName").Value = 上1行("ProductName").Value
                    End Try

                End If


            Catch ex As Exception
                Try
                    If My.Settings.Language = "es-ES" Then
                        单据行("ProductName").Value = InputBox("Numbre", "Numbre", 上1行("ProductName").Value)
                    Else
                        单据行("ProductName").Value = InputBox("名称", "名称", 上1行("ProductName").Value)
                    End If

                Catch ex1 As Exception
                    单据行("ProductName").Value = 上1行("ProductName").Value
                End Try

            End Try
            cu = Nothing
        ElseIf 单据(ColID).Name = "PricePurchase" Then
            Dim cu As DataGridViewRow = dgv录入.Rows(dgv录入.CurrentCell.RowIndex) '上一个单元格
            ' Prices copy the row above unchanged rather than adding 1, and become 0 if that read
            ' fails. UnitPrice and UnitPrice2 below follow the same pattern.
            Try
                Dim over = 单据行("PricePurchase").Value.ToString

                If 单据行("PricePurchase").Value.ToString.Length = 0 Then
                    Try
                        单据行("PricePurchase").Value = 上1行("PricePurchase").Value
                    Catch ex As Exception
                        单据行("PricePurchase").Value = 0
                    End Try

                End If

            Catch ex As Exception
                Try
                    单据行("PricePurchase").Value = 上1行("PricePurchase").Value
                Catch ex1 As Exception
                    单据行("PricePurchase").Value = 0
                End Try

            End Try
            cu = Nothing
        ElseIf 单据(ColID).Name = "UnitPrice" Then

            Dim cu As DataGridViewRow = dgv录入.Rows(dgv录入.CurrentCell.RowIndex) '上一个单元格
            Try
                Dim over = 单据行("UnitPrice").Value.ToString

                If 单据行("UnitPrice").Value.ToString.Length = 0 Then
                    Try
                        单据行("UnitPrice").Value = 上1行("UnitPrice").Value
                    Catch ex As Exception
                        单据行("UnitPrice").Value = 0
                    End Try

                End If


            Catch ex As Exception
                Try
                    单据行("UnitPrice").Value = 上1行("UnitPrice").Value
                Catch ex1 As Exception
                    单据行("UnitPrice").Value = 0
                End Try

            End Try
            cu = Nothing

        ElseIf 单据(ColID).Name = "UnitPrice2" Then

            Dim cu As DataGridViewRow = dgv录入.Rows(dgv录入.CurrentCell.RowIndex) '上一个单元格
            Try
                Dim over = 单据行("UnitPrice2").Value.ToString

                If 单据行("UnitPrice2").Value.ToString.Length = 0 Then
                    Try
                        单据行("UnitPrice2").Value = 上1行("UnitPrice2").Value
                    Catch ex As Exception
                        单据行("UnitPrice2").Value = 0
                    End Try

                End If


            Catch ex As Exception
                Try
                    单据行("UnitPrice2").Value = 上1行("UnitPrice2").Value
                Catch ex1 As Exception
                    单据行("UnitPrice2").Value = 0

                End Try

            End Try
            cu = Nothing

        End If


        Return 单据行

    End Function

    ''' <summary>
    ''' Runs after each cell edit. It restores the cell's normal style and re-enables the add
    ''' buttons. Unless free-style editing is on or a paste is running, it then moves the caret on.
    ''' </summary>
    Private Sub ProductsDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgv录入.CellEndEdit
        EditIng = False
        Try
            dgv录入.CurrentCell.Style.BackColor = EditIngColor
            dgv录入.CurrentCell.Style.Font = EditIngFont
        Catch
        End Try

        ButtonAdd.Enabled = True
        Button执行添加.Enabled = True


        Try

            If My.Settings.DirectImportFreeStyleEdit Then

                Exit Sub
            End If
            If procceing Then Exit Sub

            Dim i = dgv录入.CurrentCell.ColumnIndex
            ' Editing the last column starts a new row at its first column instead of moving
            ' right.
            If 最后一个列 = i Then
                新添一行并光标移到新行第一列()

            Else


                ' With SQL_Rounding on, an edited UnitPrice is recalculated by Calc_pricein; if
                ' that throws, the typed value stays.
                If 单据(i).Name = "UnitPrice" And My.Settings.SQL_Rounding Then

                    Try


                        dgv录入.CurrentCell.Value = DORVOLIO.ClassTools.Calc_pricein(dgv录入.CurrentCell.Value, 0.08D, 0.03D, 0.02D)
                    Catch ex As Exception
                    End Try
                    ' The queued keys move the caret up one row and right one column. When Enter
                    ' ended the edit and moved down a row, this lands on the next column of the
                    ' edited row.
                    SendKeys.Send("{Up}")
                    SendKeys.Send("{Right}")
                Else
                    SendKeys.Send("{Up}")
                    SendKeys.Send("{Right}")
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background thread started from CellValueChanged. It exits when the lookup grid
    ''' is empty or its first row has no ProductID; otherwise it runs LoadColumnPuTotal on the UI
    ''' thread through Invoke. Failures are logged only when DebugDispSQL is set.
    ''' </summary>
    Private Sub Start_Delegate_DG_Orders()
        Try

            If dgv商品查找.Rows.Count = 0 OrElse DORVOLIO.DataGridViewCellExtensions.IsNull(dgv商品查找.Rows(0).Cells("ProductID")) Then Exit Sub
            If Me.dgv商品查找.InvokeRequired Then
                Dim d As New DelegateProductSearchClick(AddressOf LoadColumnPuTotal)
                Me.Invoke(d, New Object() {})
            Else
                LoadColumnPuTotal()
            End If
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then
                Config_log(DsDebug("") & vbCrLf & ex.Message)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes a purchase-quantity total into the first lookup row's ColumnPuTotal cell, using the
    ''' query that ProductOld.PurchaseQuantityTotal builds for that row's ProductID.
    ''' </summary>
    Private Sub LoadColumnPuTotal()
        dgv商品查找.Rows(0).Cells("ColumnPuTotal").Value = SQL_quiry1(ProductOld.PurchaseQuantityTotal(dgv商品查找.Rows(0).Cells("ProductID").Value), False, False)
    End Sub

    Private Sub ProductsDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgv录入.CellValueChanged
        Try

            If procceing Then Exit Sub

            If Not Me.Created Then Exit Sub
            mouse = False

            ' Lookups run only outside a paste: a visible ButtonStop or an enabled buttonStop1
            ' means a paste is running, and load_ok must also be set.
            If ButtonStop.Visible = False AndAlso buttonStop1.Enabled = False AndAlso load_ok Then



                If 单据(e.ColumnIndex).Name = "UserCode" And e.RowIndex <> -1 Then
                    Dim over1 = dgv录入.Rows(e.RowIndex).Cells("UserCode").Value

                    Dim over As String = CStr(over1)

                    ' In VB, comparing a String to Nothing is also true for "", so both a null
                    ' code and an empty code end here.
                    If over = Nothing Then
                        Exit Sub
                    End If

                    ' The code is passed as both search arguments, and the first row of dgv商品查找 is
                    ' then treated as the match.
                    Me.ProductsTableAdapter.FillByLikeSimple(Me.JalvitiaDataSet.Products, over, over, "")

                    ' The purchase total is fetched on its own thread so the row fill below does
                    ' not wait for it.
                    Dim mythread0 As New Thread(AddressOf Start_Delegate_DG_Orders)
                    mythread0.IsBackground = True
                    mythread0.Start()


                    Try
                        If dgv商品查找.RowCount > 0 Then

                            Try

                                ' Copies the first match's columns into the edited row. The
                                ' quantity-per-unit columns are copied only when DoubleUnits or
                                ' Use3Units is on. Each guarded copy skips just its own value if
                                ' it fails.
                                With dgv录入.Rows(e.RowIndex).Cells
                                    .Item("UserCode").Value = dgv商品查找.Rows(0).Cells("UserCode1").Value
                                    .Item("BarCode").Value = dgv商品查找.Rows(0).Cells("BarCode1").Value

                                    .Item("ProductName").Value = dgv商品查找.Rows(0).Cells("ProductName1").Value

                                    .Item("UnitPrice").Value = dgv商品查找.Rows(0).Cells("UnitPrice1").Value

                                    .Item("PricePurchase").Value = dgv商品查找.Rows(0).Cells("PricePurchase1").Value

                                    Try
                                        If My.Settings.DoubleUnits Then
                                            .Item("QuantityPerUnit").Value = dgv商品查找.Rows(0).Cells("QuantityPerUnit1").Value
                                        End If

                                    Catch ex As Exception
                                    End Try

                                    Try
                                        If My.Settings.Use3Units Then
                                            .Item("QuantityPerUnit2nd").Value = dgv商品查找.Rows(0).Cells("QuantityPerUnit2nd1").Value
                                        End If

                                    Catch ex As Exception
                                    End Try
                                    Try
                                        .Item("UnitPrice2").Value = dgv商品查找.Rows(0).Cells("UnitPrice222").Value
                                    Catch ex As Exception
                                    End Try
                                End With


                            Catch
                            End Try

                            ' Exit Try skips the remote lookup, so that lookup runs only when
                            ' nothing matched locally.
                            Exit Try
                        End If
                        If My.Settings.ProductSAddDt Then


                            Try
                                ' The remote lookup needs the network. The replies "NO" and "ERR"
                                ' from RemoteLoadP_name mean no usable name was found.
                                If Not My.Computer.Network.IsAvailable Then Exit Try

                                Dim P_name As String = ProductOld.RemoteLoadP_name(over, My.Settings.RemotePServer)
                                If P_name <> "NO" And P_name <> "ERR" Then
                                    Dim P_price As String = ProductOld.RemoteLoadP_price(over, My.Settings.RemotePServer)
                                    Dim dser As String = "网络获取商品信息 " & vbCrLf & vbCrLf & "网络获取参考售名称为: " & P_name & vbCrLf & "网络获取参考售价为: " & P_price & vbCrLf & " 使用此信息请按【是】 "
                                    If MsgBox(dser, MsgBoxStyle.YesNo, "网络获取商品信息 ") = MsgBoxResult.Yes Then

                                        ' Accepting the remote data copies the typed code into
                                        ' BarCode and uses the remote price as both the sale price
                                        ' and the purchase price.
                                        With dgv录入.Rows(e.RowIndex).Cells
                                            .Item("BarCode").Value = .Item("UserCode").Value
                                            .Item("ProductName").Value = P_name

                                            .Item("UnitPrice").Value = P_price

                                            .Item("PricePurchase").Value = P_price
                                        End With
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Catch
                    End Try

                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click


        FormImportCustomer.Show()
        ' Opens the customer import form and closes this one.
        Me.Close()

    End Sub


    ''' <summary>
    ''' After the modal supplier dialog closes, the suppliers table is refilled so a new supplier is
    ''' listed, and the selection is cleared. The default form instance is then disposed, so the
    ''' next access creates a fresh one.
    ''' </summary>
    Private Sub ButtonAddSuoolier_Click_1(sender As Object, e As EventArgs) Handles ButtonAddSuoolier.Click
        FormSupplierDetails.ShowDialog()


        SuppliersTableAdapter.Fill(JalvitiaDataSet.Suppliers)

        SupplierIDComboBox.SelectedIndex = -1

        FormSupplierDetails.Dispose()
    End Sub

    ''' <summary>
    ''' Same sequence as the supplier button, for categories.
    ''' </summary>
    Private Sub ButtonAddCategory_Click_1(sender As Object, e As EventArgs) Handles ButtonAddCategory.Click
        FormCategories.ShowDialog()
        CategoriesTableAdapter.Fill(JalvitiaDataSet.Categories)
        CategoryIDComboBox.SelectedIndex = -1
        FormCategories.Dispose()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxUseSelectUpdate.CheckedChanged

        GroupBox2.Enabled = CheckBoxUseSelectUpdate.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSmartUsercode.CheckedChanged
        ' Checking the box loads the highest remote user code into UserCodeLabel1, the base that
        ' 自动编号 adds 1 to. On failure, the label keeps its old text.
        If (CheckBoxSmartUsercode.Checked = True) Then

            Try

                Me.UserCodeLabel1.Text = Me.ProductsRemoteTableAdapter.ScalarQueryMaxUid


            Catch ex As Exception

            End Try

        Else

        End If
    End Sub

    Friend Sub Button1_Click(sender As Object, e As EventArgs) Handles Button粘贴.Click

        粘贴功能入口()
    End Sub
    ''' <summary>
    ''' Prepares a paste: clears the stop request, shows the stop buttons (which also make
    ''' CellValueChanged skip lookups), restarts the stopwatch and sets procceing. step1 starts at 1
    ''' for the progress counter in 粘贴.
    ''' </summary>
    Friend Sub 粘贴功能入口()
        stop1 = False
        ButtonStop.Visible = True
        buttonStop1.Enabled = True
        watch.Reset()
        watch.Start()

        procceing = True
        step1 = 1
        import粘贴()
    End Sub
    ''' <summary>
    ''' Reads the clipboard, strips double quotes, adds one row per line and starts the worker that
    ''' runs 粘贴. A failure before that point restores the idle state through 粘贴结束复位.
    ''' </summary>
    Private Sub import粘贴()
        Try

            ProgressBar1.Visible = True
            If My.Computer.Clipboard.ContainsText() Then
                Dim replace1 = """"
                ButtonStop.Visible = True
                buttonStop1.Enabled = True
                ' Each line break (CR LF, or LF alone as an X11 clipboard gives) becomes a CR. Text
                ' ending in a line break gives a trailing empty piece, e.g. "a" CR LF "b" CR LF
                ' gives 3 pieces and 3 added rows.
                text2 = My.Computer.Clipboard.GetText().ToString().Replace(replace1, "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
                Dim span As String() = text2.Split(New [Char]() {vbCr})


                ' A single piece, meaning text with no line break, is rejected with a message and
                ' an Excel file import is offered instead.
                If span.Length > 1 Then

                    Try
                        ' Adds one row per piece, so the rows exist before the loop fills them
                        ' (the last one too, not left in the uncommitted new row).
                        dgv录入.Rows.Add(span.Length)
                        Application.DoEvents()
                    Catch
                        粘贴结束复位()
                        Exit Sub
                    End Try
                    ' Unless CID is 1, the timer is armed to call 执行添加 once the worker thread has
                    ' stopped.
                    If CID <> 1 Then
                        TimerWaitandAutoAdd.Enabled = True


                    End If

                    mythread0 = New Threading.Thread(AddressOf 粘贴代理)
                    mythread0.Start()

                Else
                    MsgBox("剪贴板没有有效数据")
                    openExcelFile()
                End If


            Else
                粘贴结束复位()
            End If

        Catch ex As Exception
            ' On failure, a worker that is still running is aborted before the state is reset.
            If (Not mythread0 Is Nothing) AndAlso mythread0.IsAlive Then mythread0.Abort()
            粘贴结束复位()
        End Try

    End Sub
    ''' <summary>
    ''' Returns the form to its idle state: stopwatch stopped, progress bar and stop buttons hidden,
    ''' procceing cleared.
    ''' </summary>
    Private Sub 粘贴结束复位()
        watch.Stop()
        ProgressBar1.Visible = False
        ButtonStop.Visible = False
        buttonStop1.Enabled = False
        procceing = False
    End Sub
    ''' <summary>
    ''' Runs on mythread0 but only invokes 粘贴 on the UI thread and blocks until it returns. As a
    ''' result, the thread reaches Stopped only after the whole paste is done.
    ''' </summary>
    Friend Sub 粘贴代理()
        Me.Invoke(New initDelegate(AddressOf 粘贴))

    End Sub

    ''' <summary>
    ''' Processes the clipboard lines on the UI thread with one 粘贴处理 call per line, using DoEvents
    ''' to keep the form responsive. It ends with the same reset as 粘贴结束复位.
    ''' </summary>
    Private Sub 粘贴()

        _logger.LogTrace("快速录入......粘贴")
        procceing = True
        watch.Reset()
        watch.Start()
        Dim newLine As String = CRLF2

        If text2.Length > 0 Then
            fields2 = text2.Split(New Char() {vbCr})


            ProgressBar1.Maximum = fields2.Length - 1
            ' Above 20000 lines, CheckBox4 is ticked, which drops the extra DoEvents per line
            ' below.
            If fields2.Length > 20000 Then CheckBox4.Checked = True

            Try
                If (My.Settings.PucharseDirectAutoExt) Then

                    ' newLine is converted to a Char, so only its first character splits the
                    ' header line. Each non-empty header piece shows the grid column at the same
                    ' position; for example, pieces "A", "", "C" show columns 0 and 2.
                    Dim headArr = fields2(0).Split(New Char() {newLine})
                    Dim headCount As Integer = headArr.Length - 1

                    For i As Integer = 0 To headCount
                        If (headArr(i).Length > 0) Then 单据(i).Visible = True
                    Next
                End If
            Catch ex As Exception

            End Try


            For i As Integer = 0 To fields2.Length - 1
                ' stop1 is checked before each line, so a stop request ends the loop before the
                ' next line.
                If stop1 Then Exit For
                step1 += 1
                ' step1 is reset to 0, so with ProgressBarStep = 50 the progress text updates every
                ' 50 lines.
                If step1 = My.Settings.ProgressBarStep Then
                    ProgressBar1.Value = i
                    If My.Settings.Language = "es-ES" Then
                        ' Percent example: with 101 pieces, i = 49 gives 50/100*100 = 50 %.
                        LabelMsg.Text = (i + 1) & "/" & fields2.Length - 1 & " Hecho " & CInt(((i + 1) / (fields2.Length - 1)) * 100) & " %"
                    Else

                        LabelMsg.Text = ("处理剪贴板" & fields2.Length - 1 & "中的第" & (i + 1) & "条,完成度" & CInt(((i + 1) / (fields2.Length - 1)) * 100) & " %  处理时间: " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟 ")

                    End If
                    Application.DoEvents()
                    step1 = 0
                End If

                粘贴处理(i)

                Application.DoEvents()
                If Not CheckBox4.Checked Then
                    Application.DoEvents()
                End If
            Next
        Else

        End If

        watch.Stop()

        ProgressBar1.Visible = False
        ButtonStop.Visible = False
        buttonStop1.Enabled = False

        procceing = False
    End Sub

    ''' <summary>
    ''' Polls the paste worker from the UI thread. Ticks that fire during 粘贴's DoEvents find the
    ''' thread still blocked in Invoke, so 执行添加 runs only after every line is processed. The timer
    ''' turns itself off first, so 执行添加 runs once.
    ''' </summary>
    Private Sub TimerWaitandAutoAdd_Tick(sender As Object, e As EventArgs) Handles TimerWaitandAutoAdd.Tick


        If mythread0.ThreadState = System.Threading.ThreadState.Stopped Then

            TimerWaitandAutoAdd.Enabled = False

            If CID <> 1 Then


                执行添加()

            End If

        End If

    End Sub




End Class

End Namespace
