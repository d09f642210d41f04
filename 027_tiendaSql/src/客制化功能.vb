' Adds extra actions to a sales order screen: barcode entry for the current row, generated test
' orders, text and Excel export, transfer to a head-office database, a stock column refresh and a
' salesperson-discount ticket. Every handler reads the current row, order ID or customer ID from
' the controls of the shared `_销售` object. It then opens a dialog or queries the database through
' `SQL_quiry1` or `GetData`, and writes the result back into grid cells, a file or a printer.
' Barcode dialogs return their result through `_静态.BarcodeFinished`, which the handlers copy into
' the row and then reset to an empty string. Before exporting or printing an open order, the
' handlers raise `Event执行` so that the owner saves it, rather than saving it themselves. Progress
' text is reported through `Event屏幕回显信息`.
Imports System.Data.SqlClient
Imports tienda_Sql.调试常量
Imports System.Text
Imports DORVOLIO.vb.销售单据显示设置
Imports DORVOLIO.vb
Namespace tienda_Sql
''' <summary>
''' Implements `I销售流程` around the `销售` and `销售静态变量` objects passed to the constructor. The class
''' keeps no order data of its own beyond the save dialog.
''' </summary>
Public Class 客制化功能
    Implements I销售流程

    ''' <summary>
    ''' Shared state. Its `BarcodeFinished` string is how the barcode dialogs hand a result back to
    ''' the handlers here.
    ''' </summary>
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    ''' <summary>
    ''' The sales form whose grid `单据DGV`, text boxes and labels supply the input for every handler.
    ''' </summary>
    Public Property _销售 As 销售 Implements I销售流程._销售

    ''' <summary>
    ''' Raised with a `销售Handler` code and a text tag to ask the owner to act, for example to save
    ''' the main order or to note that a delayed step has completed.
    ''' </summary>
    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行
    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    ''' <summary>
    ''' Carries progress text for the screen. Every raise in this class passes True as the second
    ''' argument.
    ''' </summary>
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息

    ''' <summary>
    ''' One dialog instance is shared. `输出销售到` sets its `FileName` before showing it.
    ''' </summary>
    Friend WithEvents SaveFileDialog As New SaveFileDialog()
    ''' <summary>
    ''' Stores the shared objects and presets the dialog for `.txt` files starting in `Bakup`.
    ''' `RestoreDirectory` makes the dialog put the current directory back after it closes.
    ''' </summary>
    Public Sub New(ByVal 销售 As 销售, ByVal 静态 As 销售静态变量)
        _销售 = 销售
        _静态 = 静态

        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Order.txt"
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        Me.SaveFileDialog.RestoreDirectory = True
    End Sub
   ''' <summary>
   ''' 把相关窗口附加到面板上
   ''' </summary>
    Friend Sub 附加窗口()
        ' The toolbar opens only when the local config key `OrderEnableSeekToolsBar` exists and
        ' its text converts to True. `AndAlso` keeps `ToString` from being called on a missing
        ' key.
        Dim enable As Boolean = (ConfigLocal.cfgs("OrderEnableSeekToolsBar") IsNot Nothing) AndAlso ConfigLocal.cfgs("OrderEnableSeekToolsBar").ToString()
        If enable Then
            Form客制化工具条.Show()
        End If
        ' Completion is reported whether or not the toolbar was shown, so the owner's delayed
        ' initialisation can continue either way.
        RaiseEvent Event执行(调试常量.销售Handler.线程Completed, "延时初始化_附加窗口")
    End Sub

    Private Delegate Sub 委托_附加窗口(ByVal obj As Object)

    ''' <summary>
    ''' Blocks the calling thread for 300 ms, then runs `附加窗口` through `Invoke` on the thread that
    ''' owns the grid. This lets the method be started from a worker thread while the form is still
    ''' shown on the UI thread.
    ''' </summary>
    Friend Sub 委托延时附加窗口(ByVal obj As Object)
        Threading.Thread.Sleep(300)
        _销售.单据DGV.Invoke(New 委托_附加窗口(AddressOf 附加窗口), obj)
    End Sub

#Region "输入成品条码"
    ''' <summary>
    ''' 输入成品条码
    ''' </summary>
    Friend Sub 输入成品条码(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Works on the current row. If no row is current, the exception is swallowed by the
            ' outer `Catch` and nothing changes.
            Dim row As DataGridViewRow = _销售.单据DGV.Rows.Item(_销售.单据DGV.CurrentRow.Index)
            ' With `PuchaseInputPreBarcode` on, there are three cases. An empty ProductID opens
            ' the main barcode dialog with nothing preset. A quantity of 1 or more presets the
            ' count and product. Any other quantity opens the selection dialog searching by
            ' product ID.
            If My.Settings.PuchaseInputPreBarcode Then
                If row.Cells("ProductID_Orders").Value.ToString().Length = 0 Then
                    FormPreBarcodeMain.ShowDialog()
                    ' `Dispose` after `ShowDialog` discards the default form instance, so the next
                    ' use starts from a fresh one instead of keeping the preset fields.
                    FormPreBarcodeMain.Dispose()
                ElseIf row.Cells("Quantity_Orders").Value >= 1 Then
                    FormPreBarcodeMain.PCount = row.Cells("Quantity_Orders").Value
                    FormPreBarcodeMain.PID_PreBarcode = row.Cells("ProductID_Orders").Value
                    FormPreBarcodeMain.ShowDialog()
                    FormPreBarcodeMain.Dispose()
                    ' A non-empty result replaces the row's barcode. Clearing the shared field
                    ' afterwards stops one row's result from reaching the next row.
                    If _静态.BarcodeFinished.Length > 0 Then
                        row.Cells("BarCode_Orders").Value = _静态.BarcodeFinished
                    End If
                    _静态.BarcodeFinished = ""
                Else
                    ' The search text is set and `FindByPID` run before showing, so the dialog
                    ' opens with matches already listed.
                    FormPreBarcodeSelect.TextBox1.Text = row.Cells("ProductID_Orders").Value
                    FormPreBarcodeSelect.FindByPID()
                    FormPreBarcodeSelect.ShowDialog()
                    FormPreBarcodeSelect.Dispose()
                    If _静态.BarcodeFinished.Length > 0 Then
                        row.Cells("BarCode_Orders").Value = _静态.BarcodeFinished
                    End If
                    _静态.BarcodeFinished = ""
                End If
            Else
                ' Prompt and title for the input box follow the language setting and are stored on
                ' `_销售`.
                If My.Settings.Language = "es-ES" Then
                    _销售.msg1 = "Código de barra"
                    _销售.msg2 = "Código de barras"
                Else
                    _销售.msg1 = "条码"
                    _销售.msg2 = "条码管理"
                End If

                Dim BarCode As String = InputBox(_销售.msg1, _销售.msg2)
                ' Manual entry appends rather than replaces: an existing `A1` plus input `B2`
                ' becomes `A1,B2`. An empty answer, which includes Cancel, leaves the cell
                ' untouched.
                If BarCode <> "" Then
                    Try
                        If row.Cells("BarCode_Orders").Value.ToString.Length > 0 Then
                            row.Cells("BarCode_Orders").Value = row.Cells("BarCode_Orders").Value & "," & BarCode
                        Else
                            row.Cells("BarCode_Orders").Value = BarCode
                        End If
                    Catch ex As Exception
                        row.Cells("BarCode_Orders").Value = BarCode
                    End Try
                End If
            End If
            row = Nothing
        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region "测试开单"
    ''' <summary>
    ''' Test generator. It asks for a method, a row count (defaulting to the count of in-stock
    ''' products) and a target total. Non-numeric answers fall back to 30 rows and 3000.
    ''' </summary>
    Friend Sub 测试随机开单500行ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MsgBox("提醒:本功能需要关闭中文输入法,仅设置一个数量停留选项.")
        Dim demetod As String = InputBox("测试方法", "测试", "1")
        Dim dedd As String = InputBox("测试行数(有库存商品)", "测试", SQL_quiry1("select count(*) from Products where UnitsInStock>0", False, False))
        Dim detotal As String = InputBox("测试合计(单据合计)", "测试合计", "3000")
        If Not IsNumeric(detotal) Then
            detotal = 3000
        End If
        If Not IsNumeric(dedd) Then
            dedd = 30
        End If
        ' Method `2` writes 20 orders directly to the database with `测试自动开单` and never types into
        ' the grid.
        If demetod = "2" Then
            测试自动开单(dedd, 20, detotal)
            MsgBox("ok,返回单据列表界面,批量结账")
            Exit Sub
        End If
        If IsNumeric(dedd) Then
            Dim times = 1
            ' A count beginning with `666` repeats the run: `6663` gives times = 3 + 5 = 8 orders,
            ' each with at most 5 products.
            If dedd.StartsWith("666") Then
                times = CDbl(dedd.Replace("666", "")) + 5
                dedd = 5
            End If
            For ix As Integer = 1 To times
                ' Each pass refocuses the grid and moves to column 1 of row 0, so the simulated
                ' keystrokes land in the entry cell. The short sleeps give the UI time to settle.
                _销售.TestAutoCheck = True
                Threading.Thread.Sleep(200)
                _销售.单据DGV.Focus()
                _销售.单据DGV.CurrentCell = _销售.单据DGV(1, 0)
                Threading.Thread.Sleep(100)

                Dim random As New Random()
                Dim sum As Double = 0.0

                ' Picks `dedd` random in-stock products, because `order by newid()` shuffles the
                ' rows on the server.
                Dim dt As DataTable = GetData(String.Format("select top {0} Usercode,UnitPrice,UnitsInStock from  [Products] where UnitsInStock>0 order by newid()", dedd), False)

                For Each row As DataRowView In dt.DefaultView
                    Dim Usercode As String = row.Item("Usercode")
                    ' The upper bound of `Random.Next` is exclusive. Stock 30 gives quantities 1
                    ' to 29, and stock of 50 or more gives 1 to 49. Stock 1 gives `Next(1,1)`,
                    ' which returns 1.
                    Dim randvalue = random.Next(1, If(row.Item("UnitsInStock") > 50, 50, row.Item("UnitsInStock")))
                    ' The whole test stops, with the form caption changed, as soon as
                    ' `_销售.MeDeactivate` is False.
                    If _销售.MeDeactivate = False Then
                        FormOrders.Text = "测试停止"
                        Exit Sub
                    End If
                    FormOrders.Text = "测试" & Usercode
                    ' Keystrokes go to the focused window as product code, Enter, quantity, Enter.
                    ' This is why the user is told to close the Chinese IME and keep only one
                    ' quantity stop.
                    SendKeys.SendWait(Usercode)
                    SendKeys.SendWait("{Enter}")
                    SendKeys.SendWait(randvalue)
                    SendKeys.SendWait("{Enter}")
                    ' Keeps a running value of quantity × price. Once it reaches the target, for
                    ' example 3000, the remaining products are skipped.
                    sum = sum + (randvalue * row.Item("UnitPrice"))
                    If sum >= CDbl(detotal) Then Exit For
                Next
                ' A final Enter and F12 are sent to the form to finish the order before the next
                ' pass, which waits 5 s when repeating.
                SendKeys.SendWait("{Enter}")
                SendKeys.SendWait("{F12}")
                If times > 1 Then Threading.Thread.Sleep(5000)
            Next
        Else
            MsgBox("请输入数字")
        End If

    End Sub
    ''' <summary>
    ''' Builds `looptimes` orders without the UI. For each one it creates an order ID and adds
    ''' random in-stock products with `Orders.SaveDetailsII` until the stored subtotal exceeds
    ''' `total`. It then sets the status, the subtotal and a random customer.
    ''' </summary>
    Friend Sub 测试自动开单(qty As Integer, looptimes As Integer, total As Integer)
        For xx As Integer = 1 To looptimes
            RaiseEvent Event屏幕回显信息(String.Format("测试自动开单{0}/{1}", xx, looptimes), True)
            ' `DoEvents` lets the progress message paint before the database work blocks the
            ' thread.
            My.Application.DoEvents()
            Dim OrderID As String = ClassOrders.NewOrder("测试自动开单", "生成网络订单号", "", Nothing)
            Dim random As New Random()
            Dim dt As DataTable = GetData(String.Format("select top {0} Usercode,UnitPrice,UnitsInStock from  [Products] where UnitsInStock>0 order by newid()", qty), False)
            Dim subtotal = "0"
            For Each row As DataRowView In dt.DefaultView
                Dim Usercode As String = row.Item("Usercode")
                Dim randvalue = random.Next(1, If(row.Item("UnitsInStock") > 50, 50, row.Item("UnitsInStock")))
                Orders.SaveDetailsII(OrderID, Usercode, randvalue, 0, 0, 0, True, "", "", "", "", "", "", False)
                ' The subtotal is recomputed from `[Order Details]` after each line, with Discount
                ' as a percentage. Price 10, quantity 3 and discount 20 give 10×3×80/100 = 24.
                subtotal = SQL_quiry1(String.Format("SELECT SUM((UnitPrice * Quantity) * (100 - Discount) / 100) AS subtotal 
FROM      [Order Details] WHERE  OrderID = {0}", OrderID), False, False)
                ' A non-numeric result, such as an empty sum, does not stop the loop.
                If IsNumeric(subtotal) Then
                    If CDbl(subtotal) > total Then
                        Exit For
                    End If
                End If
            Next

            Dim sql As String
            ' If no product was added, `subtotal` is still `0` in the update.
            sql = String.Format("Update Orders Set Status=N'服务中',Subtotal={0},CustomerID=(select top 1 CustomerID from Customers order by newid()) where OrderID={1}",
                                subtotal, OrderID)
            Call SQL_quiry1(sql, False, False)
        Next

    End Sub
#End Region

#Region "选择成品条码"
    ''' <summary>
    ''' 选择成品条码
    ''' </summary>
    Friend Sub 选择成品条码(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Unlike `输入成品条码`, this always opens the main barcode dialog, preset with UserCode,
            ' quantity and ProductID from the current row.
            Dim row As DataGridViewRow = _销售.单据DGV.Rows.Item(_销售.单据DGV.CurrentRow.Index)
            FormPreBarcodeMain.PUCODE = row.Cells("UserCode_Orders").Value
            FormPreBarcodeMain.PCount = row.Cells("Quantity_Orders").Value
            FormPreBarcodeMain.PID_PreBarcode = row.Cells("ProductID_Orders").Value
            FormPreBarcodeMain.ShowDialog()
            FormPreBarcodeMain.Dispose()
            If _静态.BarcodeFinished.Length > 0 Then
                row.Cells("BarCode_Orders").Value = _静态.BarcodeFinished
            End If
            _静态.BarcodeFinished = ""
            row = Nothing
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "库位/默认供货商查询"
    ''' <summary>
    ''' 库位查询
    ''' </summary>
    Friend Sub 库位查询(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The stock check opens only when the current row has a ProductID. It receives the
            ' quantity, the product and the warehouse selected in `ComboBoxAlmacen`.
            If _销售.单据DGV.Rows(_销售.单据DGV.CurrentCell.RowIndex).Cells("ProductID_Orders").Value IsNot Nothing Then
                FormStockCheck.qty = _销售.单据DGV.Rows(_销售.单据DGV.CurrentCell.RowIndex).Cells("Quantity_Orders").Value
                FormStockCheck.ProductID1 = _销售.单据DGV.Rows(_销售.单据DGV.CurrentCell.RowIndex).Cells("ProductID_Orders").Value
                FormStockCheck.SelectStockId = _销售.ComboBoxAlmacen.SelectedValue
                FormStockCheck.ShowDialog()
                FormStockCheck.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "输出格式"
    ''' <summary>
    ''' Opens the Excel export form for the current order directly, without checking the status or
    ''' saving first.
    ''' </summary>
    Friend Sub 输出销售到输出Excel表格(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormOrderA4_Exp.Show()
        FormOrderA4_Exp.Activate()
        FormOrderA4_Exp.OrderIDTextBox.Text = _销售.OrderIDTextBox.Text
        FormOrderA4_Exp.FacturaIDTextBox.Text = _销售.FacturaIDTextBox.Text
        FormOrderA4_Exp.exp()
    End Sub
    Friend Sub 输出销售到(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Single quotes are doubled so that the order ID stays inside its SQL string literal.
        Dim sql As String = "SELECT   Status  FROM   Orders  WHERE ([OrderID] = '" & _销售.OrderIDTextBox.Text.Replace("'", "''") & "')"
        Dim Status = SQL_quiry1(sql, True, False)
        ' An order whose status is none of `已结账`, `被注销` or `未开单` is saved through the owner first,
        ' so the export reflects the grid.
        If Status <> "已结账" And Status <> "被注销" And Status <> "未开单" Then
            RaiseEvent Event执行(调试常量.销售Handler.保存主单, "输出销售单,保存单据")
        End If
        ' A choice of 0 goes to the Excel form. Any other result continues to the tab-separated
        ' text export.
        Dim choice = MsgBoxDS("请选择输出格式：", "输出销售单", "selecion [Si] exporte a TXT  , selecion [No] exporte a Excel ", "Exporte a archivo", False, "", "", "", "", 232, "", "输出文本文件", "输出Excel表格", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")

        Dim strChrTab As String
        If choice = 0 Then
            FormOrderA4_Exp.Show()
            FormOrderA4_Exp.Activate()

            FormOrderA4_Exp.OrderIDTextBox.Text = _销售.OrderIDTextBox.Text
            FormOrderA4_Exp.FacturaIDTextBox.Text = _销售.FacturaIDTextBox.Text
            FormOrderA4_Exp.exp()
            Exit Sub
        End If
        strChrTab = vbTab

        Dim str1 As String

        Try
            ' The file name defaults to the order ID. It is replaced by `Cliente-<phone>.txt` once
            ' a phone number is known, and stays order-based if the lookup throws.
            SaveFileDialog.FileName = "Order" & _销售.OrderIDTextBox.Text & ".txt"
            str1 = SQL_quiry1(String.Format("SELECT Phone FROM Customers WHERE (CustomerID = '{0}')", _销售.Label_CID.Text.Replace("'", "''")), False, False)
            ' Keeps asking until the customer has a phone number, writing each answer to Customers
            ' before checking again.
            While str1 Is Nothing OrElse str1.Length = 0
                If My.Settings.Language = "es-ES" Then
                    str1 = InputBox("Por favor,introduzca el teléfono del cliente", "teléfono del cliente esta vacio")
                Else
                    str1 = InputBox("请输入客户电话", "客户资料电话号码为空")
                End If
                SQL_quiry1("UPDATE  Customers  SET  Phone = N'" & str1.Replace("'", "''") & "'  WHERE   (CustomerID ='" & _销售.Label_CID.Text.Replace("'", "''") & "')", False, False)
            End While

            SaveFileDialog.FileName = "Cliente-" & str1 & ".txt"
        Catch ex As Exception

        End Try
        Try
            If SaveFileDialog.ShowDialog() = DialogResult.OK Then
                Dim path As String = SaveFileDialog.FileName
                Dim sb As New StringBuilder()
                Dim i00 As Integer
                ' Stops at `RowCount - 2`, so the grid's last row is never exported. With 5 rows,
                ' rows 0 to 3 are written.
                For i00 = 0 To _销售.单据DGV.RowCount - 2
                    With _销售.单据DGV.Rows(i00)
                        ' Progress is computed from the row index: the 2nd of 5 rows gives
                        ' CInt(2/5×100) = 40 %.
                        Dim s = "导出:处理总记录" & _销售.单据DGV.RowCount & "中的第" & i00 + 1 & "条,完成度" & CInt(((i00 + 1) / _销售.单据DGV.RowCount * 100)) & " %"
                        RaiseEvent Event屏幕回显信息(s, True)

                        ' Each line holds UserCode, quantity, UserCode again, name, purchase
                        ' price, unit price, QuantityPerUnit, QuantityPerUnit2nd and discount,
                        ' separated by tabs and ended with CRLF.
                        sb.Append(.Cells("UserCode_Orders").Value)
                        sb.Append(strChrTab & .Cells("Quantity_Orders").Value)
                        sb.Append(strChrTab & .Cells("UserCode_Orders").Value)
                        sb.Append(strChrTab & .Cells("ProductName_Orders").Value)
                        If My.Settings.ProductExportPrice2 Then '是否导出两个价格
                            sb.Append(strChrTab & .Cells("PricePurchase_Orders").Value)
                            sb.Append(strChrTab & .Cells("UnitPrice_Orders").Value)
                        Else
                            sb.Append(strChrTab & .Cells("PricePurchase_Orders").Value)
                            sb.Append(strChrTab & .Cells("UnitPrice_Orders").Value)
                        End If

                        ' A pack quantity that is empty, unconvertible or in a missing column
                        ' falls back to 1, and a discount in the same situation falls back to 0,
                        ' so each line always has nine fields.
                        Dim qty As Integer, qty2nd As Integer, discount As Integer
                        Try
                            If _销售.单据DGV.Rows(i00).Cells("QuantityPerUnit_Orders").Value Is Nothing Then
                                qty = 1
                            Else
                                qty = .Cells("QuantityPerUnit_Orders").Value
                            End If
                        Catch ex As Exception
                            qty = 1
                        End Try

                        Try
                            If _销售.单据DGV.Rows(i00).Cells("QuantityPerUnit2nd").Value Is Nothing Then
                                qty2nd = 1
                            Else
                                qty2nd = .Cells("QuantityPerUnit2nd").Value
                            End If
                        Catch ex As Exception
                            qty2nd = 1
                        End Try

                        Try
                            If _销售.单据DGV.Rows(i00).Cells("Discount_Orders").Value Is Nothing Then
                                discount = 0
                            Else
                                discount = .Cells("Discount_Orders").Value
                            End If
                        Catch ex As Exception
                            discount = 0
                        End Try

                        sb.Append(strChrTab & qty & strChrTab & qty2nd & strChrTab & discount & vbCrLf)
                        System.Windows.Forms.Application.DoEvents()

                    End With
                Next
                ' The rows overwrite the file. The total and customer ID lines are appended
                ' afterwards, in append mode.
                My.Computer.FileSystem.WriteAllText(path, sb.ToString & vbCrLf, False)

                ' Sets `CustomerInfoID` from the customer label before `FormClienteInfo` is shown.
                ' The same value ends the file.
                CustomerInfoID = Me._销售.Label_CID.Text
                FormClienteInfo.Show()

                System.Threading.Thread.Sleep(50)
                My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, "合计:" & Me._销售.SubtotalLabel1.Text & vbCrLf & CustomerInfoID, True)

                Try
                    ' After the loop `i00` equals `RowCount - 1`, which is the number of rows
                    ' written.
                    MsgBox("导出到文件" & path & "完成。" & vbCrLf & "成功导出" & i00 & "条记录。" & vbCrLf & vbCrLf & " 请不要修改文件名,修改后有可能在导入时不能准确识别客户号!!", MsgBoxStyle.Information, "Venta")
                Catch ex As Exception
                    MsgBox("导出到文件" & path & "出错", MsgBoxStyle.Information, "Venta")
                End Try

            End If

            SaveFileDialog.Dispose()
        Catch ex As Exception
            ' Any error from the dialog or from writing the file ends here with a single generic
            ' message.
            MsgBox("文件不存在或者格式不能识别", MsgBoxStyle.Information, "Venta")
        End Try
    End Sub
#End Region

#Region "刷新库存"
    ''' <summary>
    ''' Fills `Stock_Orders` for each row with `UnitsInStock`, matched on either BarCode or
    ''' UserCode. The whole refresh stops at the first row whose UserCode is DBNull. Errors on other
    ''' rows are logged and the loop moves on.
    ''' </summary>
    Friend Sub 刷新库存列(ByVal dgv As DataGridView)
        Try
            For i As Integer = 0 To dgv.RowCount - 1
                Try
                    With dgv.Rows(i)
                        If .Cells("UserCode_Orders").Value Is DBNull.Value Then
                            Exit Sub
                        End If
                        Dim UserCodeV1 As String = .Cells("UserCode_Orders").Value.ToString

                        Dim Usercode1 As String = SQL_quiry1("SELECT UnitsInStock  FROM [Products] where [BarCode]='" & UserCodeV1.Replace("'", "''") &
                                                             "' or [UserCode]='" & UserCodeV1.Replace("'", "''") & "'", True, False)

                        .Cells("Stock_Orders").Value = Usercode1

                    End With
                Catch ex As Exception
                    全局调试.Log(ex.Message, "", 调试常量.调试级别.启动)
                End Try

            Next
        Catch ex As Exception
            MsgBox("刷新库存 " & ex.Message)
        End Try

    End Sub
#End Region

#Region "传送至上级主机"
    ''' <summary>
    ''' Builds the same tab-separated text as the text export, from the same rows and with the same
    ''' defaults. Instead of writing a file, it inserts the text as one row into `ExtOrders` on the
    ''' head-office server.
    ''' </summary>
    Friend Sub 传送至上级主机(ByVal sender As Object, ByVal e As EventArgs)
        Dim str1 As String

        ' The phone lookup and prompt loop match `输出销售到`. The phone number becomes `ClientPhone`
        ' in the insert.
        str1 = SQL_quiry1(String.Format("SELECT Phone FROM Customers WHERE (CustomerID = '{0}')", Me._销售.Label_CID.Text.Replace("'", "''")), False, False)
        While str1 Is Nothing OrElse str1.Length = 0
            If My.Settings.Language = "es-ES" Then
                str1 = InputBox("Por favor,introduzca el teléfono del cliente", "teléfono del cliente esta vacio")
            Else
                str1 = InputBox("请输入客户电话", "客户资料电话号码为空")
            End If
            SQL_quiry1("UPDATE  Customers  SET  Phone = N'" & str1.Replace("'", "''") & "'  WHERE   (CustomerID ='" & Me._销售.Label_CID.Text.Replace("'", "''") & "')", False, False)
        End While

        Try
            Dim strChrTab = vbTab
            Dim sb As New StringBuilder()
            For i00 As Integer = 0 To Me._销售.单据DGV.RowCount - 2
                With Me._销售.单据DGV.Rows(i00)
                    Dim s = "导出:处理总记录" & Me._销售.单据DGV.RowCount & "中的第" & i00 + 1 & "条,完成度" & CInt(((i00 + 1) / Me._销售.单据DGV.RowCount * 100)) & " %"
                    RaiseEvent Event屏幕回显信息(s, True)
                    Dim qty As Integer, qty2nd As Integer, discount As Integer

                    sb.Append(.Cells("UserCode_Orders").Value)
                    sb.Append(strChrTab & .Cells("Quantity_Orders").Value)
                    sb.Append(strChrTab & .Cells("UserCode_Orders").Value)
                    sb.Append(strChrTab & .Cells("ProductName_Orders").Value)
                    If My.Settings.ProductExportPrice2 Then '是否导出两个价格
                        sb.Append(strChrTab & .Cells("PricePurchase_Orders").Value)
                        sb.Append(strChrTab & .Cells("UnitPrice_Orders").Value)
                    Else
                        sb.Append(strChrTab & .Cells("PricePurchase_Orders").Value)
                        sb.Append(strChrTab & .Cells("UnitPrice_Orders").Value)
                    End If


                    Try
                        If Me._销售.单据DGV.Rows(i00).Cells("QuantityPerUnit_Orders").Value Is Nothing Then
                            qty = 1
                        Else
                            qty = .Cells("QuantityPerUnit_Orders").Value
                        End If
                    Catch ex As Exception
                        qty = 1
                    End Try


                    Try
                        If Me._销售.单据DGV.Rows(i00).Cells("QuantityPerUnit2nd").Value Is Nothing Then
                            qty2nd = 1
                        Else
                            qty2nd = .Cells("QuantityPerUnit2nd").Value
                        End If
                    Catch ex As Exception
                        qty2nd = 1
                    End Try

                    Try
                        If Me._销售.单据DGV.Rows(i00).Cells("Discount_Orders").Value Is Nothing Then
                            discount = 0
                        Else
                            discount = .Cells("Discount_Orders").Value
                        End If
                    Catch ex As Exception
                        discount = 0
                    End Try

                    sb.Append(strChrTab & qty & strChrTab & qty2nd & strChrTab & discount & vbCrLf)
                    System.Windows.Forms.Application.DoEvents()

                End With
            Next

            CustomerInfoID = Me._销售.Label_CID.Text
            FormClienteInfo.Show()

            System.Threading.Thread.Sleep(50)
            ' The head-office connection comes from settings. Any failure in building the text
            ' is swallowed, SQL_quiry shows an insert failure, and "OK" appears only after a successful insert.
            Dim conp = Exp_sql_ConnectionString(My.Settings.uplevelServerDDNS, My.Settings.uplevelServer, "", My.Settings.RemotePort)

            Try
                ' Each text value has its quotes doubled. The subtotal label is parsed and written
                ' in invariant culture, so the SQL number always uses a dot, for example 12.5. The
                ' date is written in ISO form with a `T` separator.
                If SQL_quiry(conp, String.Format("INSERT INTO [ExtOrders]  ([ExtOrderTxt],[ClientPhone],[ClientInfo],[Total],[ExtDate])
                VALUES  ('{0}','{1}','{2}',{3},'{4}')", (sb.ToString & vbCrLf).Replace("'", "''"), str1.Replace("'", "''"), CStr(CustomerInfoID).Replace("'", "''"), CDbl(Me._销售.SubtotalLabel1.Text).ToString(System.Globalization.CultureInfo.InvariantCulture), Now.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)), False, True) <> "" Then MsgBox("OK")
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "推销员折扣基础公式提成"
    ''' <summary>
    ''' Prints a salesperson-discount ticket. An open order is saved first, and nothing is printed
    ''' when the order's ECTotal is zero.
    ''' </summary>
    Friend Sub 打印推销员折扣Base提成(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sql As String = "SELECT   Status  FROM   Orders  WHERE ([OrderID] = '" & _销售.OrderIDTextBox.Text.Replace("'", "''") & "')"
        Dim Status = SQL_quiry1(sql, True, False)
        If Status <> "已结账" And Status <> "被注销" And Status <> "未开单" Then
            RaiseEvent Event执行(调试常量.销售Handler.保存主单, "打印推销员折扣,保存单据")
        End If

        ' NULL is mapped to 0 in the query, so the zero check below covers both a missing and a
        ' zero ECTotal.
        Dim ECTotal As Double = SQL_quiry1(String.Format("SELECT case when ECTotal is null then 0 else ECTotal end  FROM Orders where OrderID= '{0}'", _销售.OrderIDTextBox.Text.Replace("'", "''")), False, False)
        If ECTotal = 0 Then
            Exit Sub
        End If
        ' Records the print in the local sale log with the machine name, user and employee label,
        ' and with ECTotal as the amount.
        Orders.Set_log_sale_local(Load_Order_ID, "(" & My.Computer.Name & ")" & UidPublic & "打印推销员折扣单 " & _销售.LabelLabelEmployeeID.Text, ECTotal, "")


        ' With A4 printing on, the A4 form prints the order with type 1002 and the receipt layout
        ' below is skipped.
        If My.Settings.PrnA4 Then
            Dim a4 As New FormOrdersA4_2
            a4.Prn_OrderID = _销售.OrderIDTextBox.Text
            a4.ptype = 1002
            a4.ShowDialog()
            Application.DoEvents()
            a4.Close()
            Exit Sub
        End If

        ' The printer string comes from the user settings or from the local config file. It is
        ' also read below for the line width.
        If My.Settings.UseLocalPrinter Then
            DORVOLIO.Class_ESC_POS.CFG_PrinterED = My.Settings.PrinterED
        Else
            DORVOLIO.Class_ESC_POS.CFG_PrinterED = ConfigLocal.load_configLocalStr("PrinterED", "ED打印机", "", "configLocal")
        End If

        ' Groups detail rows by product, price, codes, name, EDiscount and EC, summing Quantity
        ' and PriceBase. Rows are ordered by the last two characters of the barcode.
        Dim sqlPrintED As String = "SELECT    SUM(Quantity) as Quantity ,UnitPrice, 
		 ProductName, EDiscount as Discount,  SUM(PriceBase) AS PriceBase,EC  FROM      [Order Details]
				WHERE   (OrderID = @OrderID)  GROUP BY ProductID, UnitPrice, UserCode, BarCode, 
                ProductName, EDiscount ,EC  ORDER BY RIGHT(BarCode, 2)"
        Dim prnstr As String = ""

        Dim prnstrfooder As String = ""
        Dim strCompany As String = My.Settings.CompanyName
        Dim strCompanytitle As String = My.Settings.CompanyName
        Dim debug = DORVOLIO.Class_ESC_POS.CFG_PrinterED
        Dim debugphone = "9100"
        Dim charcount As String = "42"
        ' The line width is the third colon-separated part of the printer string, so `a:b:48`
        ' gives 48. Otherwise it stays 42.
        If debug.IndexOf(":") > 0 Then
            Dim eps As String() = debug.Split(":")
            If (eps.Length > 2) AndAlso (eps(2) IsNot Nothing) Then
                charcount = eps(2)
            Else
                charcount = "42"
            End If
        End If
        Dim linesimbol = "="
        Dim detile = ""
        Dim jiegeTotal = charcount
        Dim t1 = "STR_PAD_LEFT"
        ' The separator lines are the width repeated with `=` or `-`, each followed by CRLF.
        linesimbol = linesimbol.PadRight(CInt(jiegeTotal), linesimbol) & vbCrLf
        Dim linesimbol2 As String = "-"
        linesimbol2 = linesimbol2.PadRight(CInt(jiegeTotal), linesimbol2) & vbCrLf
        Dim simbolpadRight = " "
        Dim time1 As String = Format(Now(), "HH:mm:ss").ToString
        Dim prnstr1 As String = vbCrLf & "Fecha: " & time1 & "    No: " & _销售.OrderIDTextBox.Text

        prnstr1 = prnstr1.PadRight(CInt(jiegeTotal), " ") & vbCrLf

        ' The description column takes whatever width the fixed columns leave: 42 − (4+8+3+8+7) =
        ' 12.
        Dim prndescrop = CInt(charcount) - 4 - 8 - 3 - 8 - 7
        detile = detile & "Can ".PadRight(4, simbolpadRight)
        detile = detile & "Pre ".PadRight(8, simbolpadRight)
        detile = detile & "Descripcion".PadRight(prndescrop, simbolpadRight)


        detile = detile & "Dto".PadLeft(3, simbolpadRight)

        detile = detile & "Base".PadLeft(8, simbolpadRight)
        detile = detile & "Suma".PadLeft(7, simbolpadRight)
        detile = detile & vbCrLf
        detile = detile & linesimbol2

        Dim cmd As New SqlCommand
        Dim conn As SqlConnection

        conn = New SqlConnection(My.Settings.ConnectionString)

        Try
            conn.Open()
            cmd.Connection = conn
            cmd.CommandText = sqlPrintED
            cmd.Parameters.AddWithValue("@OrderID", _销售.OrderIDTextBox.Text)
            Dim rd As SqlDataReader = cmd.ExecuteReader()
            While rd.Read
                ' Quantity is printed as, for example, `3x` in 4 characters, followed by the unit
                ' price padded to 8.
                detile = detile & (FormatNumber(rd("Quantity").ToString, 0).ToString & "x").PadRight(4, simbolpadRight)
                detile = detile & FormatNumber(rd("UnitPrice").ToString, 2).ToString.PadRight(8, simbolpadRight)

                Dim prdid = rd("ProductName").ToString


                ' The name's fit is measured in bytes of the system default encoding, so
                ' double-byte characters count twice. A long name is cut to `prndescrop` bytes and
                ' decoded again, and any `?` in the result is turned into a space.
                Dim bytes1 As Integer = Encoding.Default.GetByteCount(prdid)
                If bytes1 > prndescrop Then
                    Dim pname_ = CStr(prdid)
                    Dim bb() As Byte = Encoding.Default.GetBytes(pname_)
                    prdid = New String(System.Text.Encoding.Default.GetChars(bb, 0, prndescrop))
                    prdid = prdid.ToString.Replace("?", simbolpadRight)
                Else
                    Dim pad1 = " "
                    Try
                        ' Pads to the column width. A 5-byte name in a 12-wide column gets 7
                        ' spaces, making 12.
                        pad1 = pad1.PadRight(CInt(prndescrop - bytes1), simbolpadRight)
                    Catch ex As Exception
                        Try
                            pad1 = pad1.PadRight(CInt(prndescrop - bytes1), simbolpadRight)
                        Catch ex000 As Exception
                        End Try
                    End Try
                    prdid = prdid & pad1
                End If
                detile = detile & prdid

                ' Right-aligned columns follow the name: discount in 3 characters, base in 8 and
                ' EC in 7.
                detile = detile & FormatNumber(rd("Discount").ToString, 0).ToString.PadLeft(3, simbolpadRight)
                detile = detile & FormatNumber(rd("PriceBase").ToString, 2).ToString.PadLeft(8, simbolpadRight)
                detile = detile & FormatNumber(rd("EC").ToString, 2).ToString.PadLeft(7, simbolpadRight)

                detile = detile & vbCrLf



            End While
            conn.Close()

        Catch ex As Exception
            MsgBox("错误的原因:" & ex.Message)
        Finally
            ' The connection is disposed in `Finally`, whether or not the reader failed.
            conn.Dispose()
        End Try

        detile = detile & linesimbol2

        ' The total line uses ECTotal from the order rather than summing the printed rows.
        Dim tatoal As String = "Total   " & FormatNumber_SaleDiamelBits(CStr(ECTotal))
        Dim user As String = ""
        user = "EMP:" & _销售.LabelEmployeeName.Text

        prnstr = String.Format("{0}{1}{2}{3}{4}", strCompanytitle, prnstr1, detile, tatoal, user)

        ' With preview on, the full text goes to a rich text box. Otherwise the parts are sent
        ' separately to the printer named in `debug`.
        If My.Settings.PRINT_PREVIEW Then
            FormPrintPreview.Show()
            FormPrintPreview.RichTextBox1.Text = prnstr
        Else
            DORVOLIO.Class_ESC_POS.Prn_txt(strCompanytitle, prnstr1, detile, tatoal, user, debug, "9100", False, False, False, False)
        End If
    End Sub
#End Region
End Class
End Namespace
