' Handles the menu, button, grid and context-menu events of the order list window: showing or
' hiding grid columns, printing, exporting, marking, inspecting and bulk-deleting orders. Most
' order actions start the same way. They stop on an empty grid, fall back to the cell at column
' index 2 of row 0 when no cell is current, and read the OrderID cell of the current row. Column
' toggles keep three things in step: the column's Visible flag, the menu item's check mark and a
' stored flag. Database changes go through SQL_quiry1 as SQL strings, and several of them then
' reload the list by clicking ButtonOrderMonthF.
Namespace tienda_Sql
Partial Public Class FormOrdersList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column visibility, check mark and My.Settings flag are each flipped on their own, so they
    ''' only stay in agreement if they agreed when the form loaded; the same pattern holds for the
    ''' other My.Settings toggles below.
    ''' </summary>
    Private Sub 流水号ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 流水号ToolStripMenuItem1.Click
        OrdersDataGridView.Columns("OrderID").Visible = Not OrdersDataGridView.Columns("OrderID").Visible
        流水号ToolStripMenuItem1.Checked = Not 流水号ToolStripMenuItem1.Checked
        My.Settings.OrderListShowOrderID = Not My.Settings.OrderListShowOrderID
        ' Saving right away persists the choice even if the application later ends abnormally.
        My.Settings.Save()
    End Sub

    Private Sub AlbToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlbToolStripMenuItem.Click
        OrdersDataGridView.Columns("AlbaranID").Visible = Not OrdersDataGridView.Columns("AlbaranID").Visible
        AlbToolStripMenuItem.Checked = Not AlbToolStripMenuItem.Checked

        My.Settings.OrderListShowAlbID = Not My.Settings.OrderListShowAlbID
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Unlike the other toggles, the check mark and setting flip first and the invoice columns are
    ''' then derived from the new setting together with Use3SerialFacturaID.
    ''' </summary>
    Private Sub FacToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacToolStripMenuItem.Click
        FacToolStripMenuItem.Checked = Not FacToolStripMenuItem.Checked

        My.Settings.OrderListShowFacID = Not My.Settings.OrderListShowFacID
        My.Settings.Save()

        ' Example: with Use3SerialFacturaID True and the flag just turned on, FacturaID3 and
        ' FacturaID2 show and the single FacturaID column is hidden.
        If My.Settings.Use3SerialFacturaID = True And My.Settings.OrderListShowFacID = True Then
            OrdersDataGridView.Columns("FacturaID3").Visible = True
            OrdersDataGridView.Columns("FacturaID2").Visible = True
            OrdersDataGridView.Columns("FacturaID").Visible = False
            Exit Sub
        End If
        ' When the flag is off, all three invoice columns are hidden, whatever Use3SerialFacturaID
        ' says.
        If My.Settings.OrderListShowFacID = False Then
            OrdersDataGridView.Columns("FacturaID3").Visible = False
            OrdersDataGridView.Columns("FacturaID2").Visible = False
            OrdersDataGridView.Columns("FacturaID").Visible = My.Settings.OrderListShowFacID
            Exit Sub
        End If
        ' Only reached with the flag on and Use3SerialFacturaID off, so this shows FacturaID
        ' alone.
        OrdersDataGridView.Columns("FacturaID").Visible = My.Settings.OrderListShowFacID
    End Sub

    Private Sub 备注ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 备注ToolStripMenuItem1.Click
        OrdersDataGridView.Columns("DataGridViewTextBoxColumn20").Visible = Not OrdersDataGridView.Columns("DataGridViewTextBoxColumn20").Visible
        备注ToolStripMenuItem1.Checked = Not 备注ToolStripMenuItem1.Checked

        My.Settings.OrderListShowRemark = Not My.Settings.OrderListShowRemark
        My.Settings.Save()
    End Sub

    Private Sub 保存窗口位置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存窗口位置ToolStripMenuItem.Click
        保存窗口位置ToolStripMenuItem.Checked = Not 保存窗口位置ToolStripMenuItem.Checked
        ' The setting is copied from the new check state rather than toggled, so it always matches
        ' the menu after a click.
        My.Settings.OrderListSaveLocation = 保存窗口位置ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 保存销售窗口位置ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 保存销售窗口位置ToolStripMenuItem.Click
        保存销售窗口位置ToolStripMenuItem.Checked = Not 保存销售窗口位置ToolStripMenuItem.Checked
        My.Settings.Order_SaveLocation = 保存销售窗口位置ToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

    Private Sub 打印出货单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打印出货单ToolStripMenuItem.Click
        Try
            ' The RowCount check guarantees row 0 exists for the fallback cell below; that
            ' fallback also needs at least three columns.
            If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub

            If Me.OrdersDataGridView.CurrentCell Is Nothing Then Me.OrdersDataGridView.CurrentCell = Me.OrdersDataGridView.Item(2, 0)

            ' The order to print is handed to the new print form through Prn_OrderID before it is
            ' shown.
            Dim Frompr As New FormOrderA4_3 With {
                .Prn_OrderID = CInt(Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)
            }
            Frompr.Show()


        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try
    End Sub

    Private Sub 重打单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 重打单据ToolStripMenuItem.Click
        Try
            If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub

            If Me.OrdersDataGridView.CurrentCell Is Nothing Then Me.OrdersDataGridView.CurrentCell = Me.OrdersDataGridView.Item(2, 0)

            ' Convert.ToInt32 is used here where the sibling handlers use CInt; both throw into
            ' the Catch on a non-numeric OrderID.
            Dim ID = Convert.ToInt32(Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)

            打印功能.打印A4Async(ID, False, 1, Me)
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Marks the current order as read by rewriting its Remark text in the database; the grid is
    ''' not reloaded here.
    ''' </summary>
    Private Sub 单据设置为已读ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 单据设置为已读ToolStripMenuItem.Click
        Try
            If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub

            If Me.OrdersDataGridView.CurrentCell Is Nothing Then Me.OrdersDataGridView.CurrentCell = Me.OrdersDataGridView.Item(2, 0)

            Dim ID As Integer = CInt(Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)
            ' REPLACE runs on Remark converted to nvarchar(500), and rows whose Remark is null are
            ' skipped by the WHERE clause.
            SQL_quiry1("UPDATE Orders set Remark =  REPLACE(convert(nvarchar(500),Remark),N'新网络订单',N'网络订单')   WHERE  Remark   is not null and OrderID =" & ID, False, False)
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        End Try
    End Sub

    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        Try
            ' A password prompt is required only when EmployePW is non-empty and differs from
            ' superPW; otherwise the export runs directly.
            If EmployePW.Length > 0 And EmployePW <> superPW Then
                With DialogChgPw
                    .MaskedTextBoxPW.Text = ""
                    If .ShowDialog = DialogResult.OK Then
                        Dim NewSetPW As String = .MaskedTextBoxPW.Text
                        ' A wrong password ends the handler silently, without exporting and
                        ' without any message.
                        If NewSetPW <> EmployePW Then Exit Sub

                        If My.Settings.Language = "es-ES" Then
                            ' Only the file-name prefix depends on the language; the current date
                            ' and time from Now are appended, so repeated exports get distinct
                            ' names.
                            DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.OrdersDataGridView, "Lista_venta- " & Now, 1, False, False, False, False, "", Nothing)
                        Else
                            DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.OrdersDataGridView, "单据列表- " & Now, 1, False, False, False, False, "", Nothing)
                        End If
                    End If
                End With
                DialogChgPw.Dispose()
            Else
                If My.Settings.Language = "es-ES" Then
                    DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.OrdersDataGridView, "Lista_venta- " & Now, 1, False, False, False, False, "", Nothing)
                Else
                    DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Me.OrdersDataGridView, "单据列表- " & Now, 1, False, False, False, False, "", Nothing)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Double-click and Enter both reuse ToolStripButtonOrders, so opening an order behaves the
    ''' same from mouse, keyboard and toolbar.
    ''' </summary>
    Private Sub OrdersDataGridView_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles OrdersDataGridView.CellMouseDoubleClick
        ToolStripButtonOrders.PerformClick()
    End Sub

    Private Sub OrdersDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles OrdersDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled tells the grid the key has been consumed by this handler.
            e.Handled = True
            ToolStripButtonOrders.PerformClick()
        End If
    End Sub

    Private Sub 合计IIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 合计IIToolStripMenuItem.Click
        OrdersDataGridView.Columns("ETotal").Visible = Not OrdersDataGridView.Columns("ETotal").Visible
        合计IIToolStripMenuItem.Checked = Not 合计IIToolStripMenuItem.Checked

        My.Settings.OrderListShowETotal = Not My.Settings.OrderListShowETotal
        My.Settings.Save()
    End Sub

    Private Sub 欠款ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 欠款ToolStripMenuItem.Click
        ' These toggles keep their state in _公共.appSetting and derive both column visibility and
        ' check mark from that one flag, so the three cannot drift apart; no Save call is made
        ' here.
        _公共.appSetting.OrdersListShowNeedPay = Not _公共.appSetting.OrdersListShowNeedPay
        OrdersDataGridView.Columns("NeedPay").Visible = _公共.appSetting.OrdersListShowNeedPay
        欠款ToolStripMenuItem.Checked = _公共.appSetting.OrdersListShowNeedPay
    End Sub

    Private Sub 备注IIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 备注IIToolStripMenuItem.Click
        _公共.appSetting.OrdersListShowFreePosRemark = Not _公共.appSetting.OrdersListShowFreePosRemark
        OrdersDataGridView.Columns("FreePosRemark").Visible = _公共.appSetting.OrdersListShowFreePosRemark
        备注IIToolStripMenuItem.Checked = _公共.appSetting.OrdersListShowFreePosRemark
    End Sub

    Private Sub 支票ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 支票ToolStripMenuItem.Click
        _公共.appSetting.OrdersListShowCheckRemark = Not _公共.appSetting.OrdersListShowCheckRemark
        OrdersDataGridView.Columns("CheckRemark").Visible = _公共.appSetting.OrdersListShowCheckRemark
        支票ToolStripMenuItem.Checked = _公共.appSetting.OrdersListShowCheckRemark
    End Sub

    Private Sub 计税类型ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 计税类型ToolStripMenuItem.Click
        _公共.appSetting.OrdersListShowTaxType = Not _公共.appSetting.OrdersListShowTaxType
        OrdersDataGridView.Columns("TaxType").Visible = _公共.appSetting.OrdersListShowTaxType
        计税类型ToolStripMenuItem.Checked = _公共.appSetting.OrdersListShowTaxType
    End Sub

    ''' <summary>
    ''' Fills the context-menu captions with details of the current order each time the menu opens;
    ''' any failure leaves the captions as they were.
    ''' </summary>
    Private Sub ContextMenuStripR_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStripR.Opening
        Try
            If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub

            If Me.OrdersDataGridView.CurrentCell Is Nothing Then Me.OrdersDataGridView.CurrentCell = Me.OrdersDataGridView.Item(2, 0)

            Dim id As Integer = CInt(Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)
            ' The order is looked up in the in-memory _ordersList; First throws if the grid shows
            ' an ID that list lacks, which the empty Catch absorbs.
            Dim pItem = Me._ordersList.Where(Function(x) x.OrderID = id).First()
            Dim priginalRemark As String = $"备注:{pItem.Remark}"
            ' Example: a 70-character remark becomes 73 characters with the prefix, so the caption
            ' shows only the first 60 with line breaks turned into two spaces; a shorter remark is
            ' shown as is.
            If priginalRemark.Length > 60 Then
                Me.本单备注ToolStripMenuItem.Text = priginalRemark.Substring(0, 60).Replace(vbCrLf, "  ")
            Else
                Me.本单备注ToolStripMenuItem.Text = priginalRemark
            End If

            ' The Tag keeps the untruncated text so the click handler can display the whole
            ' remark.
            Me.本单备注ToolStripMenuItem.Tag = priginalRemark
            Me.参考号ToolStripMenuItem.Text = $"参考号:{If(pItem.fjson?.UKEY, "[空]")}"
            步骤ToolStripMenuItem.Text = $"步骤:{If(pItem.fjson?.STEP, "[空]")}"
            ' disText stays Nothing when DIS_NO is Nothing; otherwise, with disEmployeeID "3",
            ' UserID "U1" and DIS_NO "", it is "[3]U1", and a non-empty DIS_NO appends "  SN:" and
            ' the number.
            Dim disText As String = If(pItem.fjson?.DIS_NO Is Nothing, Nothing, $"[{If(pItem.fjson?.disEmployeeID, "")}]{pItem.UserID}{If(String.IsNullOrEmpty(pItem.fjson?.DIS_NO), "", "  SN:" & pItem.fjson?.DIS_NO)}")
            Me.ToolStripMenuItem分发配货单据.Text = $"分发配货:{If(disText, "[空]")}"
            Me.外部参考号ToolStripMenuItem.Text = $"外部参考号:{If(pItem.fjson?.ExUKEY, "[空]")}"
            Me.外部订单资料ToolStripMenuItem.Text = $"外部资料:{If(pItem.fjson?.cCompany, "")} ,{If(pItem.fjson?.cAdder, "")} ,{If(pItem.fjson?.cPostcode, "")}"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 本单备注ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 本单备注ToolStripMenuItem.Click
        ' Shows the full remark saved in the Tag by the Opening handler; the remaining arguments
        ' are fixed captions for the message box.
        MsgBoxDS(本单备注ToolStripMenuItem.Tag?.ToString(), "POS", "", "", False, "", "", "", "", 500, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
    End Sub

    Private Sub 查询相关单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询相关单据ToolStripMenuItem.Click
        If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub
        ' Unlike the print actions, this handler stops when no cell is current instead of
        ' defaulting to row 0.
        If Me.OrdersDataGridView.CurrentCell Is Nothing Then Exit Sub
        Dim ID = Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value.ToString
        ' First reads the UKEY value of the current order through fn_parsejson, then lists every
        ' order carrying the same value.
        Dim dt = SQL_quiry1("SELECT dbo.fn_parsejson(fjson, N'UKEY') as 参考号 FROM [Orders] WHERE OrderID =" & ID, False, False)
        Dim OrderCKH As New FormOrderCKHList
        ' Single quotes in the key are doubled before it is embedded in the literal; a Nothing
        ' result becomes an empty string.
        OrderCKH.queryString = "SELECT   Orders.OrderID, Orders.OrderDate, Orders.Status,   Config.UserID FROM Orders LEFT OUTER JOIN Config ON Orders.EmployeeID = Config.EmployeeID WHERE   (dbo.fn_parsejson(Orders.fjson, N'UKEY') = '" & If(dt, "").Replace("'", "''") & "')"
        OrderCKH.Show()
    End Sub

    Private Sub ToolStripMenuItem分发配货单据_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem分发配货单据.Click
        If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub
        If Me.OrdersDataGridView.CurrentCell Is Nothing Then Exit Sub
        Dim ID = Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value.ToString
        ClassOrders.分发配货单据(ID)
        ' Clicking ButtonOrderMonthF reloads the list so the distributed order shows its new
        ' state.
        ButtonOrderMonthF.PerformClick()
    End Sub

    Private Sub 对货ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 对货ToolStripMenuItem.Click
        Try
            If Me.OrdersDataGridView.RowCount = 0 Then Exit Sub
            ' FormOrders is closed before the checking window opens.
            FormOrders.Close()

            If Me.OrdersDataGridView.CurrentCell Is Nothing Then Me.OrdersDataGridView.CurrentCell = Me.OrdersDataGridView.Item(2, 0)

            Dim ID As Integer = CInt(Me.OrdersDataGridView.Rows(Me.OrdersDataGridView.CurrentCell.RowIndex).Cells("OrderID").Value)
            Dim Stat As String = SQL_quiry1("SELECT   Status FROM  Orders  WHERE   (OrderID = " & ID & ")", True, False)

            ' Only orders whose current database Status is "服务中" can be checked, and only when
            ' ClassOrders.IsLockOrder reports them unlocked.
            If Stat = "服务中" Then
                If ClassOrders.IsLockOrder(ID) = False Then
                    ' The form is shown first and then filled with the order's lines by Fill1.
                    OrdersCheckQty.Show()
                    OrdersCheckQty.Fill1(ID)
                End If
            Else
                MsgBox("不能打开非服务中单据")
            End If
        Catch ex As Exception
            MsgBox("打开单据失败 " & ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Exports an XML file for every selected row that has an invoice number, counting each export
    ''' that returns a file name.
    ''' </summary>
    Private Sub ButtonXML_Click(sender As Object, e As EventArgs) Handles ButtonXML.Click
        ' VB array bounds are inclusive, so this holds Count+1 slots, enough for every row's ID.
        Dim tempOrderIDList(OrdersDataGridView.Rows.Count) As Integer

        Dim succ As Integer
        Try
            ProgressBar1.Maximum = OrdersDataGridView.Rows.Count - 1
            ProgressBar1.Visible = True

            Dim i As System.Int32
            Dim tmpi As System.Int32 = 0
            For i = 0 To OrdersDataGridView.Rows.Count - 1
                Dim s11 = OrdersDataGridView.Rows(i).Cells(0).Value
                ' A row counts as selected only when its first cell is selected.
                If OrdersDataGridView.Rows(i).Cells(0).Selected Then
                    ' DoEvents lets the progress bar repaint during the loop.
                    Application.DoEvents()

                    ProgressBar1.Value = i

                    Try
                        ' Rows whose OrderID cannot be converted are skipped and do not advance
                        ' tmpi, so the list stays packed from index 0.
                        tempOrderIDList(tmpi) = CType(OrdersDataGridView.Rows(i).Cells("OrderID").Value, Integer)
                        tmpi = tmpi + 1
                    Catch ex As Exception

                    End Try
                End If
            Next

            ' From here the bar measures collected IDs, and the final message reports this value
            ' as the number of selected orders.
            ProgressBar1.Maximum = tmpi

            Dim mc() As String

            ' The exporter receives the company's identity and address in this fixed order of
            ' twelve values.
            mc = {My.Settings.CompanyName,
                  My.Settings.TaxNo,
                  My.Settings.TaxNumberAtt.ToUpper,
                  My.Settings.Adress,
                  My.Settings.PostalCode,
                  My.Settings.City.ToUpper,
                  My.Settings.Region.ToUpper,
                  My.Settings.Country.ToUpper,
                  My.Settings.MyPEC,
                  My.Settings.MyEmail,
                  My.Settings.MyIdCodice,
                  My.Settings.TaxNo2
                  }
            Dim k As System.Int32
            For k = 0 To tmpi - 1
                Application.DoEvents()
                ProgressBar1.Value = k
                Dim Fac_ID = SQL_quiry1("SELECT FacturaID FROM   Orders  WHERE ([OrderID] = " & tempOrderIDList(k) & ")", True, False)
                ' Orders with an empty FacturaID are skipped and do not count as failures or
                ' successes.
                If Fac_ID.Length > 0 Then
                    Dim FileName = DORVOLIO.ClassExpToFile.意大利导出XML(tempOrderIDList(k).ToString, ConPublic.ConnectionString,
                                                            My.Settings.MyTaxCalcForce2Dits, mc)
                    If FileName.Length > 0 Then
                        succ += 1
                    End If
                End If

            Next

            ProgressBar1.Visible = False
        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox($"ajusto error。 {ex.Message}", vbInformation, "Error")
            Else
                MsgBox($"批量导出XML出现错误： {ex.Message}", vbInformation, "批量导出XML")
            End If

            ProgressBar1.Visible = False
        End Try

        MsgBox($"成功导出选中单据 {ProgressBar1.Maximum} 中的 {succ}", vbInformation, "批量导出XML")
        ' The Desktop XML folder is opened only if it exists.
        If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\XML") = True Then
            Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop & "\XML\")
        End If
    End Sub

    Private Sub 去除无商品锁定中单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 去除无商品锁定中单据ToolStripMenuItem.Click
        Try
            Dim ans = InputBox("你确定要清理【去除无商品 并且 锁定中】单据吗?" & vbCrLf &
                 "建议在前台/PDA/远程完全无操作,分机,PDA全部注销后再使用此功能!" & vbCrLf &
                 "清理后不可恢复" & vbLf & vbCr & "请输入确认码 8848", "清理", "", -1, -1)
            ' The delete runs only when the user types the exact code shown in the prompt;
            ' cancelling or any other input does nothing.
            If ans = "8848" Then
                ' Deletes orders whose Status starts with "锁定中" and that have no rows in Order
                ' Details; the left join to per-order counts leaves OrderID null exactly for such
                ' orders.
                SQL_quiry1("DELETE FROM Orders
FROM      Orders LEFT OUTER JOIN
                    (SELECT   COUNT(*) AS counta, OrderID
                     FROM      [Order Details]
                     GROUP BY OrderID) AS derivedtbl_1 ON Orders.OrderID = derivedtbl_1.OrderID
WHERE   (Orders.Status LIKE N'锁定中%') and derivedtbl_1.OrderID IS NULL", False, False)

                MsgBox("数据清理成功.  Eliminado.")
                ButtonOrderMonthF.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub 清理被注销未开单单据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清理被注销未开单单据ToolStripMenuItem.Click
        Dim ans = InputBox("你确定要清理【被注销】【未开单】单据吗?清理后不可恢复" & vbLf & vbCr & "请输入确认码 6688", "清理", "", -1, -1)
        ' Requires the exact code 6688 before anything is deleted.
        If ans = "6688" Then
            Try
                ' Two separate statements remove orders with Status "被注销" and "未开单"; if the first
                ' throws, the second is not run and the list is not reloaded.
                SQL_quiry1("DELETE FROM Orders WHERE Status =N'被注销'", False, False)
                SQL_quiry1("DELETE FROM Orders WHERE Status =N'未开单'", False, False)
                MsgBox("数据清理成功.  Eliminado.")
                ButtonOrderMonthF.PerformClick()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
End Class
End Namespace
