' Handles the purchase form's product photo preview, a per-order swap of barcode and user-code
' columns, a toggle for the sales discount column, and three Excel exports of the current purchase
' order. Mouse entry on a detail cell and the TimerShowInfo tick both queue 委托显示商品图片线程 back onto
' the UI thread. That method calls 显示商品图片, which looks the product up and then queues 验证并使用Image
' to fill the note label and the picture box. Every export saves the order first when the status
' combo is at index 0, then builds report rows through _reportService and writes an .xlsx file
' under AppTempPath.
Imports System.IO
Imports System.ServiceProcess
Imports System.Threading
Imports DORVOLIO
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports FreeSql
Imports Magicodes.ExporterAndImporter.Core.Models
Imports Magicodes.ExporterAndImporter.Excel

Namespace tienda_Sql
Partial Public Class FormPurchase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, 显示商品图片 returns at once and 验证并使用Image skips the label and the photo. No code here
    ''' sets it.
    ''' </summary>
    Private orderByJalvovia1 As Boolean


    Private Sub ToolStripMenuItem3_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' Only acts when the status combo is at its first entry. Otherwise the menu item does
        ' nothing.
        If StatusComboBox.SelectedIndex = 0 Then
            执行Handler(12, "粘贴数据,先保存单据")
        End If
    End Sub

    Private Sub 调换条码编号列数据ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 调换条码编号列数据ToolStripMenuItem.Click
        If 单据DGV.ReadOnly = False Then
            ' An order with one row or fewer has nothing to swap.
            If Order_DetailsDataGridView.RowCount <= 1 Then Return
            执行Handler(12, "调换条码编号列数据,先保存单据")

            ' A single UPDATE on every PurchaseDetails row of this order sets each of the two
            ' columns from the other. Convert.ToInt32 throws if OrderIDTextBox does not hold a
            ' number.
            Dim ards = _state.fsql.Update(Of PurchaseDetails)().Set(Function(a) a.UserCode = a.BarCode).Set(Function(a) a.BarCode = a.UserCode).Where(Function(a) a.OrderID = Convert.ToInt32(OrderIDTextBox.Text)).ExecuteAffrows()
            If ards > 0 Then
                ' Reloads the order only when rows changed, so the grid shows the values now in
                ' the database.
                Load_Purcharse_ID = Me.OrderIDTextBox.Text
                Load_OrderII()
            End If

        End If


    End Sub


    Private Sub Order_DetailsDataGridView_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellMouseEnter
        If _公共.appSetting.PurchaseShowPhoto Then

        Else
            Return
        End If
        ' Photo preview needs at least two rows, and row index -1 is the header row.
        If Order_DetailsDataGridView.RowCount < 2 Then Return
        If e.RowIndex = -1 Then Return
        ' The background task only marshals straight back to the UI thread with Invoke. This
        ' defers the preview until the current event finishes, but the work still runs on the UI
        ' thread.
        Task.Run(
                  Sub()
                      Order_DetailsDataGridView.Invoke(New DelegateUpdateTime(
                      Sub()
                          委托显示商品图片线程()
                      End Sub))
                  End Sub)
    End Sub


    Private Sub TimerShowInfo_Tick(sender As Object, e As EventArgs) Handles TimerShowInfo.Tick
        ' Turning the timer off first makes each start of TimerShowInfo produce a single preview
        ' refresh.
        TimerShowInfo.Enabled = False
        Task.Run(
            Sub()
                单据DGV.Invoke(New DelegateUpdateTime(
                Sub()
                    委托显示商品图片线程()
                End Sub))
            End Sub)


    End Sub


    Private Sub 委托显示商品图片线程()
        Try
            ' Callers reach this through a deferred Invoke, so the grid may have been disposed by
            ' the time it runs.
            If Order_DetailsDataGridView Is Nothing OrElse Order_DetailsDataGridView.IsDisposed Then Return
            If Order_DetailsDataGridView.InvokeRequired Then
                Me.Invoke(New DelegateA1(AddressOf 显示商品图片))
            Else
                显示商品图片()
            End If
        Catch ex As Exception
            ' Errors are swallowed, and are logged only when the DebugDispSQL setting is on.
            If My.Settings.DebugDispSQL Then Config_log(ModuleMain.DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub
    ''' <summary>
    ''' 显示 订单明细 图片
    ''' </summary>
    Private Sub 显示商品图片()
        ' While orderByJalvovia1 is set, no note or photo is shown at all.
        If orderByJalvovia1 Then Return
        ' Skips the refresh while the current cell is being edited.
        If Order_DetailsDataGridView.CurrentCell.IsInEditMode Then Return
        Try
            Dim dr As DataGridViewRow = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentRow.Index)
            If Order_DetailsDataGridView.CurrentRow Is Nothing Then Return
            ' Needs a non-empty UserCode_Orders value. For example, a blank code ends the method
            ' before any lookup.
            If dr.Cells("UserCode_Orders").IsNull Then Return
            Dim str1 = dr.Cells("UserCode_Orders").Value.ToString
            If str1.Length = 0 Then Return

            ' Refills ProductsLite using the row's code for both lookup parameters.
            Me.ProductsLiteTableAdapter.FillForOrdersDto(Me.JalvitiaDataSet.ProductsLite, str1, str1)
            If _公共.appSetting.PurchaseShowPhoto Then
                If dr.Cells("ProductName_Orders").IsNull Then Return
                Try
                    ' The label first shows the product name. 验证并使用Image later replaces this text
                    ' with the name plus the note.
                    Me.LabelMsgProductNameAndPrice.Text = dr.Cells("ProductName_Orders").Value.ToString
                Catch ex As Exception
                End Try
                If My.Settings.orders_Pic_show_noprice Then
                    Me.LabelMsgProductNameAndPrice.Text = dr.Cells("ProductName_Orders").Value.ToString
                End If
                ' The image step is queued again, so it reads Order_DetailsDataGridView.CurrentRow
                ' when it runs, not when it was queued.
                Task.Run(
                    Sub()
                        单据DGV.Invoke(New DelegateUpdateTime(
                           Sub()
                               验证并使用Image(Order_DetailsDataGridView.CurrentRow.Index)
                           End Sub))
                    End Sub)
            End If
            dr = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' i is a row index in Order_DetailsDataGridView. The note and photo keys come from row 0 of
    ''' ProductsDataGridView, not from row i.
    ''' </summary>
    Private Sub 验证并使用Image(i As Integer)
        Dim dr As DataGridViewRow = Order_DetailsDataGridView.Rows(i)

        Dim dvc_现库存 = dr.Cells("ProductName_Orders").Value

        If dr.Cells("ProductName_Orders").IsNull Then Return
        If _公共.appSetting.PurchaseShowPhoto Then
            If orderByJalvovia1 Then

            Else
                Try
                    ' Builds the label as product name, line break, "Nota: " and the remark. A
                    ' null remark leaves the text after "Nota: " empty.
                    Me.LabelMsgProductNameAndPrice.Text = dr.Cells("ProductName_Orders").Value.ToString & vbCrLf & "Nota: " & ProductsDataGridView.Rows(0).Cells("Remark").Value?.ToString
                Catch ex As Exception
                End Try


                ' With orders_Pic_show_noprice on, the label is reduced to the product name alone.
                If My.Settings.orders_Pic_show_noprice Then
                    Me.LabelMsgProductNameAndPrice.Text = dr.Cells("ProductName_Orders").Value.ToString
                End If


                Try
                        Try
                            Dim str = ModuleMain.AppPath & "\Bakup\Photo\"
                            If Not My.Settings.ProductsPicPath.IsNull AndAlso My.Settings.ProductsPicPath.Length > 0 Then
                                str = My.Settings.ProductsPicPath & "\"
                            End If
                            Dim UserCode = ProductsDataGridView.Rows(0).Cells("UserCode").Value?.ToString
                            Dim BarCode = ProductsDataGridView.Rows(0).Cells("BarCode").Value?.ToString
                            Dim SupplierID = ProductsDataGridView.Rows(0).Cells("SupplierID").Value?.ToString
                            ' IsExistPhoto is given the user code, barcode and supplier id. A
                            ' non-empty result is used as the image file path.
                            Dim str2 = IsExistPhoto(UserCode, BarCode, SupplierID)
                            If str2.Length > 0 Then
                                Try
                                    ' Assigns the new image before disposing the old one, so the
                                    ' box never holds a disposed image. When no photo is found,
                                    ' the previous picture stays as it is.
                                    Dim oldImage = Me.PictureBoxNoInDB.Image
                                    Me.PictureBoxNoInDB.Image = Tools.FileToImage(str2)
                                    If oldImage IsNot Nothing Then oldImage.Dispose()
                                    Me.PictureBoxNoInDB.Visible = True

                                Catch ex As Exception
                                End Try


                            Else

                            End If
                        Catch exception3 As Exception
                        ' Any failure in the lookup hides the picture box.
                        Me.PictureBoxNoInDB.Visible = False
                    End Try
                Catch exception As Exception
                End Try

            End If
        End If
        dr = Nothing
    End Sub
    Private Sub 显示销售折扣ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 显示销售折扣ToolStripMenuItem.Click
        显示销售折扣ToolStripMenuItem.Checked = Not 显示销售折扣ToolStripMenuItem.Checked
        单据DGV.Columns("Discount2").Visible = 显示销售折扣ToolStripMenuItem.Checked
        ' Discount values are recalculated only when the column becomes visible. Hiding it does no
        ' work.
        If 显示销售折扣ToolStripMenuItem.Checked Then
            Refresh_Discount2(False)
        End If
    End Sub


    ''' <summary>
    ''' 导出进货单
    ''' </summary>
    Public Async Sub 导出Excel()
        ' The order is saved only when the status combo is at index 0. SavePucharseDetails runs
        ' with ForcePurchaseSaveCHK cleared and restored to True afterwards.
        If StatusComboBox.SelectedIndex = 0 Then
            ForcePurchaseSaveCHK = False '单据自己处理 本次 保存标志位  避免单据价格在导出物料后被修改 需要先保存
            SavePucharseDetails("")
            ForcePurchaseSaveCHK = True '单据自己处理 本次 保存标志位  避免单据价格在导出物料后被修改 需要先保存
        End If
        ' The report rows are built before the Try, so errors from building them are not shown by
        ' the toast below.
        Dim Purchase = _reportService.导出进货单(OrderIDTextBox.Text)
        Try
            Dim excel = New ExcelExporter() '调用
            ''保存路径
            ''保存路径
            Dim vpath = Path.Combine(AppTempPath, $"Purchase_{OrderIDTextBox.Text}.xlsx")
            ' Writes the workbook to the path, then FileExtensions.Locatefile is pointed at the
            ' same path.
            Dim result As ExportFileInfo = Await excel.Export(vpath, Purchase)
            FileExtensions.Locatefile(vpath)
        Catch ex As Exception
            Me.ToastError("导出出错：" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' 导出进货单
    ''' </summary>
    Public Async Sub 导出带库位Excel()
        If StatusComboBox.SelectedIndex = 0 Then
            ForcePurchaseSaveCHK = False '单据自己处理 本次 保存标志位  避免单据价格在导出物料后被修改 需要先保存
            SavePucharseDetails("")
            ForcePurchaseSaveCHK = True '单据自己处理 本次 保存标志位  避免单据价格在导出物料后被修改 需要先保存
        End If
        ' Same flow as 导出Excel, but uses the report that includes stock location, under its own
        ' file name.
        Dim Purchase = _reportService.导出带库位进货单(OrderIDTextBox.Text)
        Try
            Dim excel = New ExcelExporter() '调用
            ''保存路径
            ''保存路径
            Dim vpath = Path.Combine(AppTempPath, $"Purchase_StockName_{OrderIDTextBox.Text}.xlsx")

            Dim result As ExportFileInfo = Await excel.Export(vpath, Purchase)
            FileExtensions.Locatefile(vpath)
        Catch ex As Exception
            Me.ToastError("导出出错：" & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' 导出进货单  过滤前导字符
    ''' </summary>
    Public Async Sub 过滤并导出()
        If StatusComboBox.SelectedIndex = 0 Then
            ForcePurchaseSaveCHK = False
            SavePucharseDetails("")
            ForcePurchaseSaveCHK = True '单据自己处理 本次 保存标志位  避免单据价格在导出物料后被修改 需要先保存
        End If
        ' The leading characters to filter default to "T-" and are passed unchanged to 过滤并导出进货单.
        Dim tencod As String = InputBox("过滤前导字符", "导出", "T-")
        Dim Purchase = _reportService.过滤并导出进货单(OrderIDTextBox.Text, tencod)
        Try
            Dim excel = New ExcelExporter() '调用
            ''保存路径
            ''保存路径
            Dim vpath = Path.Combine(AppTempPath, $"Purchase_{OrderIDTextBox.Text}.xlsx")
            Dim result As ExportFileInfo = Await excel.Export(vpath, Purchase)
            FileExtensions.Locatefile(vpath)
        Catch ex As Exception
            Me.ToastError("导出出错：" & ex.Message)
        End Try
    End Sub


End Class
End Namespace
