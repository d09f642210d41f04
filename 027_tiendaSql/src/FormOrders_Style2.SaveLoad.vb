' Saves, loads and closes a sales ticket on a form with an order header and a detail grid, and
' also handles its function keys and checks product codes typed into the grid. On load, the form
' either opens the order named by Load_Order_ID or starts a new one. Saving writes the header,
' then its lines, logs to a per-order text file under AppPath and sets print_ok. Closing saves any
' ticket still at status index 0. A typed code is looked up through ProductsTableAdapter, and the
' match count decides whether the row stays, is flagged through cancel_row, or opens FormProduct,
' either directly or through TimerFind.
Option Strict Off
Namespace tienda_Sql
Partial Public Class FormOrders_Style2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls made through this type, such as Me.Validate in the save handler, reach
    ''' ValidateActiveControl with this form instead of the inherited parameterless Form.Validate.
    ''' </summary>
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub OrdersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersBindingNavigatorSaveItem.Click
        ' This fallback path is only used if building the per-order folder below throws. Otherwise
        ' each order logs to AppPath\Log\year\month\OrderID\OrderLog.txt, for example
        ' Log\2\5\137\OrderLog.txt for order 137 in month 5 of year 2.
        Dim OrderLogPath As String = AppPath & "\" & Now.Year & "\" & Now.Month & "OrderLog.txt"
        Try
            If My.Computer.FileSystem.DirectoryExists(AppPath & "\Log\" & Now.Year & "\" & Now.Month & "\" & OrderIDTextBox.Text) Then
                OrderLogPath = AppPath & "\Log\" & Now.Year & "\" & Now.Month & "\" & OrderIDTextBox.Text & "\OrderLog.txt"
            Else
                My.Computer.FileSystem.CreateDirectory(AppPath & "\Log\" & Now.Year & "\" & Now.Month & "\" & OrderIDTextBox.Text)
                OrderLogPath = AppPath & "\Log\" & Now.Year & "\" & Now.Month & "\" & OrderIDTextBox.Text & "\OrderLog.txt"
            End If
            ' The True argument appends, so every save attempt of an order adds one header line to
            ' the same log file.
            My.Computer.FileSystem.WriteAllText(OrderLogPath, "-----------" & OrderIDTextBox.Text & "---------" & Now() & "  OrdersBindingNavigatorSaveItem_Click" & vbCrLf, True)
        Catch ex As Exception

        End Try
        Try
            RequiredDateLabel.Text = OrderDateLabel1.Text
        Catch ex As Exception
        End Try
        Try
            ' A grid that holds a single row forces status index 4 before saving; the ElseIf and
            ' Else branches leave the status as it is.
            If Order_DetailsDataGridView.RowCount = 1 Then
                StatusComboBox.SelectedIndex = 4
            ElseIf StatusComboBox.SelectedIndex = 3 Then
            Else
            End If

            TextBoxEmployeeID.Text = EmployeID

            Me.Validate()
            Me.OrdersBindingSource.EndEdit()
            ' The grid's new row, taken and left without a product (tax_Ptotal writes its rate), is no
            ' line: it is left for the first line's code cell, which drops it (as FormOrdersSimple's save);
            ' with no line before it, the grid leaves its cells, which drops it too.
            Dim 行 = TryCast(Order_DetailsBindingSource.Current, DataRowView)
            If 行 IsNot Nothing AndAlso 行.IsNew AndAlso IsDBNull(行("ProductID")) Then Order_DetailsDataGridView.CurrentCell = If(Order_DetailsDataGridView.RowCount > 1, Order_DetailsDataGridView(1, 0), Nothing)
            ' The header is written first, so the detail lines are sent after the order row they
            ' belong to.
            Me.OrdersTableAdapter.Update(Me.JalvitiaDataSet.Orders)
            Try
                Me.Order_DetailsBindingSource.EndEdit()
                Me.Order_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Order_Details)
                ' AcceptChanges runs only after the details were written, so a failed detail
                ' update keeps the rows' pending state for the retry below.
                JalvitiaDataSet.AcceptChanges()
            Catch exd As Exception
                ' The detail update is retried once with the same calls. If it fails again, the
                ' first exception's message is logged, the grid edit is cancelled and the handler
                ' exits, which skips print_ok and Orders_Ptotal.
                Try
                    Me.Order_DetailsBindingSource.EndEdit()
                    Me.Order_DetailsTableAdapter.Update(Me.JalvitiaDataSet.Order_Details)
                    JalvitiaDataSet.AcceptChanges()
                Catch ex2 As Exception
                    Try
                        My.Computer.FileSystem.WriteAllText(OrderLogPath, Now() & "保存1张单子 [Orders_Details]失败. 单号：" & OrderIDTextBox.Text & exd.Message & vbCrLf, True)
                    Catch ex As Exception

                    End Try
                    Order_DetailsDataGridView.CancelEdit()
                    Exit Sub
                End Try
            End Try
            print_ok = True
        Catch ex As Exception
            ' Any other failure in the save shows the order number, logs it and sets print_ok to
            ' False. It then refills all Order_Details rows and the Orders table through FillTop1,
            ' dropping unsaved edits.
            MsgBox("保存单子 失败 ,请在挂单界面调单 单号：" & OrderIDTextBox.Text & vbLf & vbCr & ex.Source & ex.Message, MsgBoxStyle.OkOnly, "数据存储出现问题")
            Try
                My.Computer.FileSystem.WriteAllText(OrderLogPath, Now() & "保存单子 失败 , 单号：" & OrderIDTextBox.Text & ex.Message & vbCrLf, True)
            Catch ex22 As Exception

            End Try
            print_ok = False
            Me.Order_DetailsTableAdapter.Fill(Me.JalvitiaDataSet.Order_Details)
            Me.OrdersTableAdapter.FillTop1(Me.JalvitiaDataSet.Orders)
        End Try
        ' This runs after a successful save and after the outer failure path, but not after the
        ' early exit on a failed detail retry.
        Orders_Ptotal()
    End Sub

    Private Sub ToolStripButtonSYS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSYS.Click
        ' A new password is asked for only after the current EditPW is matched. A cancelled or
        ' empty entry keeps the old one, because InputBox returns an empty string on cancel.
        If InputBox("请输入密码:", "身份管理") <> My.Settings.EditPW Then
            MsgBox("密码不正确．")
            Exit Sub
        End If
        Dim newPW As String = InputBox("请输入新密码:", "身份管理", My.Settings.EditPW)
        If newPW.Length = 0 Then
            Exit Sub
        End If
        My.Settings.EditPW = newPW
        My.Settings.Save()
        MsgBox("新密码已经保存！")
    End Sub

    ''' <summary>
    ''' Loads one order's header and lines by id and records the id in Load_OrderID between the two
    ''' fills.
    ''' </summary>
    Public Sub Load_Order(ByVal id As Integer)
        OrdersTableAdapter.FillByOrderID(JalvitiaDataSet.Orders, id)
        Load_OrderID = id
        Order_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Order_Details, id)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        SaveToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        LoadToolStripMenuItem.PerformClick()
    End Sub

    Private Sub FormOrders_Style2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Set_log(0, "--------------(" & My.Computer.Name & ")[" & EmployeID & "][系统操作] 打开销售2", 9999)
        Catch ex As Exception

        End Try
        ' AppPath feeds the save log paths, so a non-empty ProductsPicPath setting also moves the
        ' order logs.
        If My.Settings.ProductsPicPath.Length > 0 Then
            AppPath = My.Settings.ProductsPicPath
        End If
        ' In multi-user mode the dataset stops enforcing constraints, so rows filled or changed
        ' separately do not throw on key or relation checks.
        If My.Settings.MultiUser = True Then
            JalvitiaDataSet.EnforceConstraints = False
        End If
        ' If the stock names cannot be read, the warehouse picker and its label are hidden rather
        ' than failing the load.
        Try
            StockNameTableAdapter.Fill(JalvitiaDataSet.StockName)
        Catch ex As Exception
            ComboBoxAlmacen.Visible = False
            Label7.Visible = False
        End Try

        StringTableAdapter.Fill(JalvitiaDataSet._String)
        ' A zero Load_Order_ID starts a new order through the navigator's add button; any other
        ' value opens that order's header and lines.
        If Load_Order_ID = 0 Then
            BindingNavigatorAddNewItem.PerformClick()
        Else
            OrdersTableAdapter.FillByOrderID(JalvitiaDataSet.Orders, Load_Order_ID)
            Order_DetailsTableAdapter.FillByOrderID(JalvitiaDataSet.Order_Details, Load_Order_ID)
        End If
        删除ToolStripMenuItem.Enabled = Authority_ReportHide
        价格单ToolStripMenuItem.Enabled = Authority_ReportHide
        使用价格2ToolStripMenuItem.Enabled = Authority_ReportHide
        打印大票ToolStripMenuItem.Checked = My.Settings.PrnA4
        Order_DetailsDataGridView.Focus()
        Order_DetailsDataGridView.Columns("Discount_Orders").ReadOnly = Not My.Settings.DtoOneTicket
        Order_DetailsDataGridView.Columns("Bultos2nd").Visible = My.Settings.Use3Units
        Order_DetailsDataGridView.Columns("bultos_orders").Visible = My.Settings.DoubleUnits
        ProductsDataGridView.Columns("QuantityPerUnit").Visible = My.Settings.Use3Units
        ProductsDataGridView.Columns("QuantityPerUnit2").Visible = My.Settings.DoubleUnits
        Try
            ' And evaluates both sides, and the text-to-number comparison runs with Option Strict
            ' Off. A non-numeric order id throws and is swallowed, so the demo message and close
            ' only happen for ids above 250.
            If My.Settings.IamLanderix And OrderIDTextBox.Text > 250 Then
                MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.")
                Me.Close()
            End If
        Catch ex As Exception

        End Try

        Try
            ' This puts the cursor in column 1 of the last grid row. An empty grid gives row -1,
            ' which throws and is ignored.
            Order_DetailsDataGridView.CurrentCell = Order_DetailsDataGridView(1, Order_DetailsDataGridView.RowCount - 1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormOrders_Style2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's validation of the children refuses the close while a box bound to an amount of the
        ' order that is NULL shows no text (as FormOrders).
        e.Cancel = False
        Try
            SendSerialData2("       CERRADO      ")
        Catch ex As Exception
        End Try
        Try
            ' Resetting the id makes the next opening of this form start a new order rather than
            ' reopen this one.
            Load_Order_ID = 0
        Catch ex As Exception
        End Try
        ' A ticket still at status index 0 is saved through the same handler as the toolbar save
        ' button.
        If StatusComboBox.SelectedIndex = 0 Then
            OrdersBindingNavigatorSaveItem.PerformClick()
        End If
    End Sub

    Private Sub FormOrders_Style2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 and Escape do nothing. F11 and Insert both run the cash button, and F12 falls back to
        ' ToolStripMenuItem1 when printing is disabled.
        Select Case e.KeyCode
            Case Keys.F2
                ToolStripButtonMenu.PerformClick()
            Case Keys.F1

            Case Keys.F3
                ToolStripButtonDiscunt.PerformClick()
            Case Keys.F4
                TextBoxRemark.Visible = Not TextBoxRemark.Visible
                TextBoxRemark.Focus()
            Case Keys.F5
                SaveToolStripMenuItem.PerformClick()
            Case Keys.F6
                LoadToolStripMenuItem.PerformClick()
            Case Keys.F7
                ClearToolStripMenuItem.PerformClick()
            Case Keys.F8
                价格单ToolStripMenuItem.PerformClick()
            Case Keys.F9
                CheckBoxFac.Checked = Not CheckBoxFac.Checked
            Case Keys.F10
                ToolStripButtonEdit.PerformClick()
            Case Keys.F11
                ToolStripButtonCash.PerformClick()
            Case Keys.Insert
                ToolStripButtonCash.PerformClick()
            Case Keys.F12
                If ToolStripButtonPrint.Enabled Then
                    ToolStripButtonPrint.PerformClick()
                Else
                    ToolStripMenuItem1.PerformClick()
                End If
            Case Keys.Escape

            Case Keys.Enter
                If StatusComboBox.SelectedIndex = 0 Then
                    LabelMSG.Visible = False
                End If
        End Select
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If MsgBox("退出吗？", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

    ' A double-click on a line opens its product: Mono's grid raises no CellContentDoubleClick, only CellDoubleClick.
    Private Sub Order_DetailsDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Order_DetailsDataGridView.CellDoubleClick
        Try
            Dim FormProductDetails1 As New FormProductDetails
            ' The product is taken from the current cell's row rather than from e.RowIndex. Any
            ' failure, such as having no current cell or no matching product, is swallowed.
            FormProductDetails1.Edit_Usercode = Order_DetailsDataGridView.Rows(Order_DetailsDataGridView.CurrentCell.RowIndex).Cells("UserCode_Orders").Value
            FormProductDetails1.ShowDialog()
            FormProductDetails1.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is a one-shot timer: it turns itself off, then opens the product list modally with that
    ''' form's own find timer enabled. CellValidating uses it to show the list after the validating
    ''' event has returned.
    ''' </summary>
    Private Sub TimerFind_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFind.Tick
        TimerFind.Enabled = False
        FormProduct.TimerFind.Enabled = True
        FormProduct.ShowDialog()
        FormProduct.Close()
    End Sub

    Private Sub Order_DetailsDataGridView_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Order_DetailsDataGridView.CellValidating
        ' The last grid row left as it was and tickets not at status index 0 are not validated (a code typed into the
        ' new row and Tab: Mono's grid validates it while the row is still its last, where Windows' is under a new row).
        If e.RowIndex = Order_DetailsDataGridView.RowCount - 1 AndAlso Equals(e.FormattedValue, Order_DetailsDataGridView(e.ColumnIndex, e.RowIndex).FormattedValue) Or Not StatusComboBox.SelectedIndex = 0 Then
            Exit Sub
        End If
        ' The column is chosen by the current cell's column name, not by e.ColumnIndex.
        Dim HeaderText As System.String = Order_DetailsDataGridView.Columns(Order_DetailsDataGridView.CurrentCell.ColumnIndex).Name
        Select Case HeaderText
            Case "UserCode_Orders"
                LabelMSG.Visible = False
                Dim TextFind As String = e.FormattedValue.ToString
                ' An empty code cancels validation, which keeps the focus in the cell.
                If TextFind.Length = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                If My.Settings.Todo1002 Then
                    Dim getN As String = TextFind.Substring(0, 1)
                    If getN = "+" Or getN = "-" Then
                        TextFind = "0"
                    End If
                End If

                ProductsTableAdapter.FillOrderForm(JalvitiaDataSet.Products, TextFind, TextFind)
                ' The match count decides the outcome. With no match, the product list opens later
                ' through TimerFind and the row is flagged in cancel_row; if the list setting is
                ' off, a message is shown and then either the cell is held or the row is flagged,
                ' depending on OrderUnRegPDel. With more than one match and the setting on, the
                ' list opens at once. In all other cases the row is kept.
                If My.Settings.ShowPListWhen2SameBarcode And ToolStripLabelFindCount.Text = 0 Then
                    cancel_row = True
                    FormProduct.Orders_Format = "FormOrders_Style2"
                    FormProduct.TextBoxFind.Text = TextFind
                    TimerFind.Enabled = True
                ElseIf ToolStripLabelFindCount.Text = 0 Then
                    MsgBox("没有这个号码！CellValidating")
                    If My.Settings.OrderUnRegPDel = False Then
                        e.Cancel = True
                    Else
                        cancel_row = True
                    End If
                ElseIf My.Settings.ShowPListWhen2SameBarcode And ToolStripLabelFindCount.Text > 1 Then
                    cancel_row = False
                    FormProduct.Orders_Format = "FormOrders_Style2"
                    FormProduct.TextBoxFind.Text = TextFind
                    FormProduct.ButtonFind.PerformClick()
                    FormProduct.ShowDialog()
                    FormProduct.Close()
                Else
                    cancel_row = False
                End If
            Case "Discount_Orders"
                Dim new_value1 As String = e.FormattedValue.ToString
                Try
                    ' The text's numeric value is compared with its rounded Integer. For example,
                    ' "2.5" rounds to 2 and is refused, "3" passes, and text that cannot be
                    ' converted throws and gets the same message.
                    If new_value1 <> CInt(new_value1) Then
                        If My.Settings.Language = "es-ES" Then
                            MsgBox("solo puede entre numero sin coma！")
                        Else
                            MsgBox("只能输入整数！CellValidating")
                        End If
                        e.Cancel = True
                    End If
                Catch ex As Exception
                    If My.Settings.Language = "es-ES" Then
                        MsgBox("solo puede entre numero sin coma！")
                    Else
                        MsgBox("只能输入整数！CellValidating")
                    End If
                    e.Cancel = True
                End Try
        End Select
    End Sub
End Class
End Namespace
