' Saves the sales order shown on the form to the database: it reads amounts, dates, staff and
' payment fields from the controls and writes them into the shared _销售._orders entity. An existing
' order is updated, and a new one is inserted with a lock status. When the order is settled (已结账),
' the save also writes voucher, pre-barcode, commission, sales-record and customer-ledger rows,
' mixing FreeSql calls with SQL strings sent through ModuleMain.SQL_quiry1. Most steps are wrapped
' in their own empty Try/Catch, so a failing step is skipped and the save continues. The order
' grid stays disabled while the save runs.
Imports DORVOLIO
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Dto.OrdersLite2
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Enums
Imports DORVOLIO.vb
Imports Microsoft
Imports Microsoft.ReportingServices
Imports DORVOLIO.Services.Models.WinForm
Imports DORVOLIO.Extensions
Imports FreeSql
Imports System.Data.SqlClient
Imports DORVOLIO.Models.Dto.OrdersLite
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.Logging
Imports System.Drawing.Printing
Imports System.Linq.Expressions
Imports Microsoft.Reporting.WinForms
Imports DORVOLIO.Services

Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

#Region "流水保存单据"
#Region "销售主单据_保存"
    ''' <summary>
    ''' pay_info carries payment details from the caller (cash, card, bank, voucher printing). When
    ''' it is omitted, an empty Pay_Information is used, so its flags read as off and its amounts as
    ''' their defaults.
    ''' </summary>
    Private Sub ORM_保存主单SaveSqlOrders(Optional pay_info As DORVOLIO.Model.Pay.Pay_Information = Nothing)
        ' Nothing is saved until the sale state is initialised and loaded. These early returns
        ' happen before the grid is disabled, so they leave the form as it was.
        If (Not _销售.init_ok) Then
            Return
        End If

        If (Not _销售.loadok) Then
            Return
        End If

        ' Returns without saving when ClassOrders reports this order ID as locked for saving.
        If ClassOrders.IsLockOrderSaveCHK(OrderIDTextBox.Text) Then
            Return
        End If
        ' Later steps read pay_info.打印代金券 and its cash, card and bank amounts, so it must not be
        ' Nothing.
        If pay_info Is Nothing Then
            pay_info = New DORVOLIO.Model.Pay.Pay_Information
        End If
        ' The grid is disabled so the rows cannot change while the totals are read. It is enabled
        ' again only at the very end, so the expiry exit near the end leaves it disabled and
        ' closes the form.
        Order_DetailsDataGridView.Enabled = False
        ' Reads only the stored EmployeeID and Status of this order before anything is written. er
        ' is typed Object, so er.EmployeeID and er.Status are late-bound. The stored status drives
        ' the duplicate and lock checks further down.
        Dim er As Object = _销售._state.fsql.Select(Of OrdersLite).Where(Function(a) a.OrderID = OrderIDTextBox.Text.ToInt).First(Function(a) New With {a.EmployeeID, a.Status})
        Dim SQL_quiry As String = ""

        Try
            Try
                ' An empty or "0" salesperson is filled from the stored row, but only when the
                ' order was loaded by ID (Load_Order_ID).
                If LabelLabelEmployeeID.Text.Length = 0 OrElse LabelLabelEmployeeID.Text = "0" Then
                    If Load_Order_ID Then
                        LabelLabelEmployeeID.Text = er.EmployeeID.ToString
                    End If
                End If
                ' If the salesperson is still unset, the current user becomes the salesperson, and
                ' the assignment is logged against the order.
                If LabelLabelEmployeeID.Text.Length = 0 OrElse LabelLabelEmployeeID.Text = "0" Then
                    LabelLabelEmployeeID.Text = 当前用户.EmployeeID.ToString
                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}保存单据：关联推销员 :  " & 当前用户.EmployeeID)
                End If
            Catch ex As Exception

                ' Any failure while resolving the salesperson falls back to employee 1, and the
                ' error text is logged.
                LabelLabelEmployeeID.Text = 1
                _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}出错，默认经手人 1 ,错误" & ex.Message)
            End Try
            Try
                ' An empty ship address is filled with the machine name. The address is later
                ' copied into the order, and on insert it becomes part of the lock status.
                If ShipAddressTextBox.Text.Length = 0 Then ShipAddressTextBox.Text = Environment.MachineName
            Catch ex As Exception

            End Try
            Dim 小计 As Decimal = 0
            Try
                ' The subtotal is taken from the label only when the label text is numeric;
                ' otherwise 小计 stays 0.
                If IsNumeric(SubtotalLabel1.Text, False) Then
                    小计 = Convert.ToDecimal(SubtotalLabel1.Text)
                End If
            Catch ex As Exception

            End Try
            Dim 税额1 As Decimal = 0
            Try

                ' The tax box may hold a rounded display value. When the box text equals the
                ' formatted in-memory TaxTotal, the unrounded total is stored instead. Example:
                ' TaxTotal 2.3456 that formats as "2.35" with the box showing "2.35" is saved as
                ' 2.3456. An edited box value that no longer matches is saved as typed.
                If IsNumeric(TextBoxTax.Text, False) Then
                    税额1 = Convert.ToDecimal(TextBoxTax.Text)
                    ' The same match test is used for the base and attached-tax amounts below. It
                    ' keeps full precision only while the user has not changed the shown value.
                    If FormatNumber_SaleDiamelBits(_销售.TaxTotal) = TextBoxTax.Text Then
                        税额1 = Convert.ToDecimal(_销售.TaxTotal)
                    End If
                End If
            Catch ex As Exception

            End Try
            Dim 不含税金额2 As Decimal = 0
            Try
                If IsNumeric(TextBoxBase.Text, False) Then
                    不含税金额2 = Convert.ToDecimal(TextBoxBase.Text)
                    If FormatNumber_SaleDiamelBits(_销售.BaseTotal) = TextBoxBase.Text Then
                        不含税金额2 = Convert.ToDecimal(_销售.BaseTotal)
                    End If
                End If
                ' When commission is calculated on the base amount and both base and tax are 0,
                ' the base is set to the subtotal. This keeps the commission from computing to 0
                ' on orders that carry no tax split.
                If My.Settings.UseEmployyeComisionWithBase Then
                    If 不含税金额2 = 0 AndAlso 税额1 = 0 Then
                        不含税金额2 = 小计
                    End If
                End If
            Catch ex As Exception

            End Try
            Dim 附帐税额 As Decimal = 0
            Try
                If IsNumeric(TextBoxAttachTax.Text, False) Then
                    附帐税额 = Convert.ToDecimal(TextBoxAttachTax.Text)
                    If FormatNumber_SaleDiamelBits(_销售.AttTaxTotal) = TextBoxAttachTax.Text Then
                        附帐税额 = Convert.ToDecimal(_销售.AttTaxTotal)
                    End If
                End If
            Catch ex As Exception

            End Try
            ' These raw copies of the label texts are overwritten by the normalising blocks that
            ' follow.
            Dim 单据时间 As String = ""
            Dim 交货时间 As String = ""
            Try
                单据时间 = OrderDateLabel1.Text
            Catch ex As Exception

            End Try
            Try
                交货时间 = RequiredDateLabel.Text
            Catch ex As Exception

            End Try
            ' The order date is normalised to "yyyy-M-d". An empty or unparsable label falls back
            ' to today, e.g. 2024-03-07 becomes "2024-3-7".
            Try
                If String.IsNullOrEmpty(OrderDateLabel1.Text) Then
                    单据时间 = Format(Now, "yyyy-M-d")

                Else
                    Dim aaa = Convert.ToDateTime(OrderDateLabel1.Text)
                    单据时间 = Format(aaa, "yyyy-M-d")
                End If
            Catch ex As Exception
                Try
                    单据时间 = Format(Now, "yyyy-M-d")
                Catch ex2 As Exception

                End Try
            End Try
            ' The required date is kept with its time as "yyyy-M-d H:mm". An empty label or a
            ' parse error falls back to the current time.
            Try
                Dim now1 As DateTime = Now

                If Not String.IsNullOrEmpty(RequiredDateLabel.Text) Then
                    now1 = Convert.ToDateTime(RequiredDateLabel.Text)
                End If

                交货时间 = Format(now1, "yyyy-M-d H:mm")
            Catch ex As Exception
                交货时间 = Format(Now, "yyyy-M-d H:mm")
            End Try
            Try
                ' Each checked attach-tax box appends a digit to TaxType. Example: TaxType 3 with
                ' both boxes checked becomes 31, then 312. In the update path TaxType is
                ' overwritten later from the combo box index, so these digits persist only for
                ' inserted orders.
                If CheckBoxAttachTax.Checked Then
                    _销售._orders.TaxType = _销售._orders.TaxType * 10 + 1
                End If
                If CheckBoxAttachTaxInc.Checked Then
                    _销售._orders.TaxType = _销售._orders.TaxType * 10 + 2
                End If
            Catch ex As Exception

            End Try

            ' Received and other-payment amounts default to 0 when their boxes are not numeric.
            ' PayOthers below 0 later triggers a return voucher.
            _销售._orders.Receivd = If(IsNumeric(ReceivdTextBox.Text, False), Convert.ToDecimal(ReceivdTextBox.Text), 0)
            _销售._orders.PayOthers = If(IsNumeric(TextBoxOthers.Text, False), Convert.ToDecimal(TextBoxOthers.Text), 0)
            ' Update path, for an order that already exists. Every editable field is copied from
            ' the controls into _销售._orders, and the row is then written with one Update.
            If _销售.IsEdit Then
                _销售._orders.OrderDate = Convert.ToDateTime(单据时间)
                _销售._orders.RequiredDate = Convert.ToDateTime(交货时间)
                RequiredDateLabel.Text = 交货时间
                ' Convert.ToInt32 throws on a non-numeric customer or employee label. That aborts
                ' the whole update and lands in the outer Catch, which shows the message and logs
                ' it.
                _销售._orders.CustomerID = Convert.ToInt32(Label_CID.Text)
                _销售._orders.EmployeeID = Convert.ToInt32(LabelLabelEmployeeID.Text)
                _销售._orders.ShipAddress = ShipAddressTextBox.Text
                If ShipAddressTextBox.Text Is Nothing Then
                    _销售._orders.ShipAddress = Environment.MachineName
                End If
                _销售._orders.Status = TextBoxStatus.Text
                _销售._orders.Remark = TextBoxRemark.Text
                If TextBoxRemark.Text Is Nothing Then
                    _销售._orders.Remark = ""
                End If
                _销售._orders.PayMode = TextBoxPayMode.Text
                If TextBoxPayMode.Text Is Nothing Then
                    _销售._orders.PayMode = ""
                End If
                ' This replaces any digits appended to TaxType above with the selected tax type
                ' index.
                _销售._orders.TaxType = TaxTypeComboBox.SelectedIndex
                _销售._orders.AlbaranID = If(IsNumeric(AlbaranIDTextBox.Text, False), CInt(AlbaranIDTextBox.Text), 0)
                _销售._orders.FacturaID = If(IsNumeric(FacturaIDTextBox.Text, False), CInt(FacturaIDTextBox.Text), 0)
                ' The second and third invoice numbers are stored only when numeric; otherwise
                ' they are set to Nothing, so the fields are cleared rather than kept.
                If IsNumeric(FacturaID2TextBox.Text, False) Then
                    _销售._orders.FacturaID2 = FacturaID2TextBox.Text
                Else
                    _销售._orders.FacturaID2 = Nothing
                End If
                If IsNumeric(LabelFac3.Text, False) Then
                    _销售._orders.FacturaID3 = LabelFac3.Text
                Else
                    _销售._orders.FacturaID3 = Nothing
                End If
                ' ShipName and ShipPostalCode hold the numeric contents of LabelDTO and
                ' LabelPrintRow, or "0" when those labels are not numeric.
                _销售._orders.ShipName = If(IsNumeric(LabelDTO.Text, False), LabelDTO.Text, "0")
                _销售._orders.ShipPostalCode = If(IsNumeric(LabelPrintRow.Text, False), LabelPrintRow.Text, "0")
                _销售._orders.SubTotal = 小计
                ' ValueAddTax holds a fixed constant while the attached-tax-included box is
                ' checked, and 0 otherwise.
                _销售._orders.ValueAddTax = If(CheckBoxAttachTaxInc.Checked, 19811110, 0)
                _销售._orders.Cash = If(IsNumeric(TextBoxPay.Text, False), Convert.ToDecimal(TextBoxPay.Text), 0)
                _销售._orders.VISA = If(IsNumeric(TextBoxVISA.Text, False), Convert.ToDecimal(TextBoxVISA.Text), 0)
                _销售._orders.TaxInclude = TaxIncludeCheckBox.Checked
                _销售._orders.Profits = If(IsNumeric(TextBoxProfits.Text, False), Convert.ToDecimal(TextBoxProfits.Text), 0)
                _销售._orders.TaxC = 税额1
                _销售._orders.PriceBase = 不含税金额2
                _销售._orders.PriceIncTax = If(IsNumeric(TextBoxPriceIncTax.Text, False), Convert.ToDecimal(TextBoxPriceIncTax.Text), 0)
                _销售._orders.AttachTax = 附帐税额
                _销售._orders.Discount = NumericUpDown折上折I.Value
                _销售._orders.Bank = If(IsNumeric(TextBoxBank.Text, False), Convert.ToDecimal(TextBoxBank.Text), 0)
                _销售._orders.EDGProfits = _销售.利润II合计
                _销售._orders.ETotal = _静态.推销员折后合计
                _销售._orders.ECTotal = _销售.推销员提成合计
                _销售._orders.ED = _静态.EDG1
                _销售._orders.EDInc = _静态.EDInc1
                ' When stock is checked in the default warehouse, the warehouse combo keeps its
                ' selection. Without one it takes the DefaultAlmacen setting, and failing that 0.
                ' The resolved value is saved as ShipVia.
                If My.Settings.OrderCheckStockInDefaultAlmacen Then
                    ComboBoxAlmacen.SelectedValue = If(ComboBoxAlmacen.SelectedValue, If(CObj(My.Settings.DefaultAlmacen), 0))
                    _销售._orders.ShipVia = Convert.ToInt32(ComboBoxAlmacen.SelectedValue)
                End If
                ' Profit and subtotal are checked by the length of their text. Above 18 characters
                ' (e.g. 1234567890123456.78 has 19) a warning is shown and the values are logged.
                Dim tp As Decimal? = _销售._orders.Profits
                Try
                    If tp.ToString.Length > 18 OrElse 小计.ToString.Length > 18 Then
                        MsgBoxDS(multi_leng_str.FROM_FormOrderAmountMoreBig, "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                        ' Profits is zeroed only when the computed total profit is itself too
                        ' long. Otherwise the values are only logged and saved unchanged.
                        If _销售.总利润.ToString.Length > 18 Then
                            _销售._orders.Profits = 0
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}***单价/进货价金额过大！***    Profits " & _销售._orders.Profits & " 合计 " & 小计 & "  Profits 改为 0 ", 0)
                        Else
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}***单价/进货价金额过大！***    Profits " & _销售._orders.Profits & " 合计 " & 小计, 0)
                        End If
                    End If
                Catch ex As Exception

                End Try
#Region "单据重复检查"
                Try

                    ' The duplicate check runs unless the sale state sets 不验证重复.
                    If _销售.不验证重复 Then

                    Else
                        ' The subtotal label is reset to a formatted 0 when it is not numeric,
                        ' because every log call below converts it with Convert.ToDecimal.
                        If Not (IsNumeric(SubtotalLabel1.Text, False)) Then
                            SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(0)
                        End If
                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}5.验证单据 " & OrderIDTextBox.Text & " 是否重复.查询结果：[" & If(er.Status, "").ToString & "]", Convert.ToDecimal(SubtotalLabel1.Text))
                        ' Status resolution. No stored status means the order is new in the
                        ' database and is marked in service (服务中).
                        If er.Status Is Nothing Then
                            _销售._orders.Status = "服务中"
                        ElseIf er.Status = "锁定中" & Environment.MachineName OrElse _销售._orders.Status = "锁定中" & Environment.MachineName Then
                            If _销售._orders.Status <> "已结账" AndAlso _销售._orders.Status <> "被注销" AndAlso _销售._orders.Status <> "未开单" Then
                                _销售._orders.Status = "服务中"
                            End If
                        ElseIf _销售.Paying Then
                            _销售._orders.Status = "锁定中" & Environment.MachineName
                        End If

                        ' If the stored row is already settled, a warning is shown along with this
                        ' order's settled entries from Sys_log_All. The order is then saved under
                        ' a new serial number by the block below.
                        If er.Status = "已结账" Then

                            ModuleMain.MsgBoxDS("---------注意！---------注意！---------注意！---------" & vbCrLf & vbCrLf & "检测到单据[" & OrderIDTextBox.Text & "]已经结账，" & vbCrLf & vbCrLf & ModuleMain.SQL_quiry1("SELECT    cast(OrderDate AS varchar(max)) + '  ' + cast(Employye AS varchar(max)) + ' ' + cast(SubTotal AS varchar(max))  FROM  Sys_log_All  WHERE   (OrderID = " & OrderIDTextBox.Text.ToInt & ") AND (Employye like '%7._已结账_%')", True, False) & vbCrLf & vbCrLf & "本单据将另存为新的流水号！", "POS", "", "", False, "", "", "", "", 340, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                        End If

                        ' A stored status that is not in service, not empty and not locked by this
                        ' machine means another save or terminal has moved the order on. While
                        ' ReportHide is off, the current data is saved as a new order instead of
                        ' overwriting it.
                        If er.Status <> "服务中" AndAlso er.Status <> "" AndAlso er.Status <> "锁定中" & Environment.MachineName AndAlso DORVOLIO.vb.AuthoritysOld.ReportHide = False Then

                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}6.1.验证 单据重复", Convert.ToDecimal(SubtotalLabel1.Text))
                            ' The insert ignores OrderID, so the database assigns a new identity.
                            ' ExecuteIdentity returns that new ID.
                            Dim 新订单 = _销售._state.fsql.Insert(Of OrdersLite)().AppendData(_销售._orders).IgnoreColumns(Function(a) a.OrderID).ExecuteIdentity()
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}6.1.验证 单据重复,生成新的ID:[" & 新订单 & "]", Convert.ToDecimal(SubtotalLabel1.Text))
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, "-------------------------------------------------------------", Convert.ToDecimal(SubtotalLabel1.Text))
                            ' The text box, _销售.oid and the entity all switch to the new ID. The
                            ' Update and every later write in this method then target the new row,
                            ' and the original ID is kept only in the log.
                            Dim 原ID As String = OrderIDTextBox.Text
                            OrderIDTextBox.Text = 新订单.ToString
                            _销售.oid = OrderIDTextBox.Text.ToInt
                            _销售._orders.OrderID = OrderIDTextBox.Text.ToInt
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}1.验证 单据重复,原ID:[" & 原ID & "]  生成新的ID[" & _销售.oid & "]", Convert.ToDecimal(SubtotalLabel1.Text))
                        End If
                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}6.验证单据结束", Convert.ToDecimal(SubtotalLabel1.Text))
                    End If
                Catch ex As Exception

                End Try
#End Region

                ' Writes the whole order entity by primary key, leaving the fjson and Type19
                ' columns untouched. The order's discount rows are updated right after.
                _销售._state.fsql.Update(Of OrdersLite)().SetSource(_销售._orders).IgnoreColumns(Function(x) New Object() {x.fjson, x.Type19}).ExecuteAffrows()

                _销售._state.fsql.Update(Of OrderDiscount)().
                    SetSource(_销售._orders.OrderDiscounts).ExecuteAffrows()
                Try
                    ' Pre-registered barcodes are only touched when not in the middle of paying. A
                    ' settled order marks its barcodes as sold, stamped with the order date.
                    If My.Settings.PuchaseInputPreBarcode AndAlso _销售.Paying = False Then
                        If _静态.paid AndAlso _销售._orders.Status = "已结账" Then
                            SQL_quiry = "UPDATE PuechasePreBarcode SET [ShelfLifeDate]= N'" & 单据时间 & "' ,[Sale]='True' WHERE  OrderID= " & OrderIDTextBox.Text.ToInt

                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                        ElseIf _静态.paid AndAlso _销售._orders.Status <> "已结账" Then

                            ' A paid order that is not settled releases its barcodes: the sale
                            ' flag, date and order link are all cleared.
                            SQL_quiry = "UPDATE PuechasePreBarcode SET [ShelfLifeDate]=Null ,[Sale]=Null ,[OrderID] =Null  WHERE [OrderID] = " & OrderIDTextBox.Text.ToInt
                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                        End If
                    End If

                Catch ex As Exception

                End Try

                Try
                    ' Voucher issue for a settled sale with a positive subtotal, when serial
                    ' vouchers are enabled and the caller asked to print one. The amount comes
                    ' from ClassOrders.CheckVale, and 0 means no voucher.
                    If My.Settings.OrderUseSerialValeNO AndAlso pay_info.打印代金券 Then
                        If _销售._orders.Status = "已结账" Then


                            If 小计 > 0 Then
                                ' Convert.ToDecimal on TextBoxOthers throws when that box is
                                ' empty. The surrounding Catch then skips the whole voucher step.
                                Dim 券 As Decimal = ClassOrders.CheckVale(Convert.ToDecimal(SubtotalLabel1.Text), Convert.ToDecimal(TextBoxOthers.Text), _静态.不带星号产品合计)
                                If 券 <> 0 Then
                                    Try
                                        ' The voucher is stored as a negative cash amount keyed by
                                        ' this order ID. Example: a voucher worth 5 is inserted
                                        ' with Cash -5.
                                        SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & -券 & "); select scope_identity()"
                                        If ModuleMain.SQL_quiry1(SQL_quiry, True, False).Length = 0 Then
                                            ' An empty identity result, or an exception in the
                                            ' Catch below, drops the foreign key between Vouchers
                                            ' and Orders and repeats the insert without it.
                                            SQL_quiry = "Alter table  Vouchers  drop   constraint   FK_Vouchers_Orders"
                                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                            SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & -券 & ")"
                                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)

                                        End If
                                    Catch ex As Exception
                                        SQL_quiry = "Alter table  Vouchers  drop   constraint   FK_Vouchers_Orders"
                                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                        SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & -券 & ")"
                                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    End Try
                                    ' The same negative amount is written to Orders.Vouchers,
                                    ' linking the order to its voucher.
                                    SQL_quiry = "UPDATE Orders  SET Vouchers= " & -券 & " WHERE  OrderID =  " & OrderIDTextBox.Text.ToInt
                                    ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}积分/代金券券生成  V" & OrderIDTextBox.Text, 券)
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
                ' Return voucher: a settled order with a negative subtotal and a negative
                ' other-payment amount issues a voucher for PayOthers. The amount is already
                ' negative, so it is not negated. The same insert-then-drop-constraint fallback
                ' applies.
                If My.Settings.OrderUseSerialValeNO AndAlso _销售._orders.PayOthers < 0 AndAlso 小计 < 0 AndAlso _销售._orders.Status = "已结账" Then

                    Try
                        SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & _销售._orders.PayOthers & "); select scope_identity()"
                        If ModuleMain.SQL_quiry1(SQL_quiry, True, False).Length = 0 Then
                            SQL_quiry = "Alter table  Vouchers  drop   constraint   FK_Vouchers_Orders"
                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                            SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & _销售._orders.PayOthers & ")"
                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                        End If
                    Catch ex As Exception
                        SQL_quiry = "Alter table  Vouchers  drop   constraint   FK_Vouchers_Orders"
                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                        SQL_quiry = "INSERT INTO Vouchers([OrderID],[OrderDate],[Cash]) VALUES (" & OrderIDTextBox.Text.ToInt & ",N'" & Now & "'," & _销售._orders.PayOthers & ")"
                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                    End Try
                    SQL_quiry = "UPDATE Orders  SET Vouchers= " & _销售._orders.PayOthers & " WHERE  OrderID =  " & OrderIDTextBox.Text.ToInt
                    ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}退货代金券生成  D" & OrderIDTextBox.Text, Convert.ToDecimal(SubtotalLabel1.Text))
                End If
                ' Redeeming a voucher. ModuleMain.Vouchers holds the order ID whose voucher is
                ' being spent on a settled, non-negative sale.
                If My.Settings.OrderUseSerialValeNO Then
                    If 小计 >= 0 Then
                        If _销售._orders.Status = "已结账" Then
                            If Not String.IsNullOrEmpty(ModuleMain.Vouchers) Then
                                Dim bee As Integer

                                Try
                                    bee = ModuleMain.Vouchers.ToInt

                                    ' The redeemed voucher row is deleted and its order's Vouchers
                                    ' column reset to 0, so the voucher cannot be used twice. The
                                    ' use is logged on both orders.
                                    _销售._state.fsql.Delete(Of Vouchers)().Where(Function(a) a.OrderID = bee).ExecuteAffrows()
                                    _销售._state.fsql.Update(Of OrdersLite)().Set(Function(a) a.Vouchers = 0).Where(Function(a) a.OrderID = bee).ExecuteAffrows()

                                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}取消 代金券单据 V" & ModuleMain.Vouchers, Convert.ToDecimal(SubtotalLabel1.Text))
                                    _销售._log.sale(bee, $"{PCNameAndUid()}使用代金券V" & ModuleMain.Vouchers & "，单据号 " & OrderIDTextBox.Text, 0)
                                    If My.Settings.OrdersValeNoDevulveEfectivo Then
                                        ' Change given as a new voucher. This happens only when
                                        ' OrdersValeNoDevulveEfectivo is set and the voucher value
                                        ' exceeds the subtotal.
                                        If _orderFrom.Vouchers代金券 > Convert.ToDecimal(SubtotalLabel1.Text) Then
                                            ' Remainder = voucher − subtotal + cash − card − bank.
                                            ' Example: voucher 50, subtotal 30 and no other
                                            ' payments give 20, which is issued as a new voucher
                                            ' with Cash -20 and recorded on this order.
                                            Dim 备注余额 = _orderFrom.Vouchers代金券 - Convert.ToDecimal(SubtotalLabel1.Text) + pay_info.现金 - pay_info.刷卡 - pay_info.银行

                                            Dim NEW_Vouchers = _销售._state.fsql.Insert(Of Vouchers).AppendData(New Vouchers() With {.OrderID = OrderIDTextBox.Text, .OrderDate = Now, .Cash = -备注余额}).ExecuteIdentity()

                                            _销售._state.fsql.Update(Of OrdersLite)().Set(Function(a) a.Vouchers = -备注余额).Where(Function(a) a.OrderID = OrderIDTextBox.Text.ToInt).ExecuteAffrows()
                                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}代金券还有剩余，做新的代金券,余额为 " & 备注余额, Convert.ToDecimal(SubtotalLabel1.Text))
                                        End If
                                    End If
                                Catch ex As Exception

                                End Try

                            End If
                        End If
                    End If
                End If
                保存主单_Punto处理(小计, 单据时间, 交货时间)
                ' Commission is written only for settled orders with UseEmployyeComision on, and
                ' only when an EmployeeCommission row already exists for this order; no row is
                ' created here.
                Try
                    If _销售._orders.Status = "已结账" Then
                        If My.Settings.UseEmployyeComision Then
                            If ModuleMain.SQL_quiry1("SELECT ID FROM EmployeeCommission where Oid=" & OrderIDTextBox.Text.ToInt, True, False).Length > 0 Then
                                ' Commission is read as a whole-number percentage.
                                Dim Commission = Convert.ToInt32(ModuleMain.SQL_quiry1("SELECT Commission FROM EmployeeCommission where Oid=" & OrderIDTextBox.Text.ToInt, True, False))

                                ' Example: subtotal 200 at 5% gives 200 × 5 / 100 = 10.
                                Dim CommissionTotal As Decimal = 小计 * Commission / 100

                                SQL_quiry = "UPDATE EmployeeCommission SET Subtotal =" & 小计 & " ,CommissionTotal =" & CommissionTotal & ",OrderDate='" & 单据时间 & "' WHERE Oid=" & OrderIDTextBox.Text.ToInt
                                ' With base-amount commission, the update SQL is rebuilt from the
                                ' tax-free amount, e.g. base 168 at 5% gives 8.4. Only one of the
                                ' two updates is run.
                                If My.Settings.UseEmployyeComisionWithBase Then
                                    CommissionTotal = 不含税金额2 * Commission / 100
                                    SQL_quiry = "UPDATE EmployeeCommission SET Subtotal =" & 不含税金额2 & " ,CommissionTotal =" & CommissionTotal & ",OrderDate='" & 单据时间 & "' WHERE Oid=" & OrderIDTextBox.Text.ToInt
                                    ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}销售员提成Base存入" & 不含税金额2 & " x " & Commission & "% = " & CommissionTotal, Convert.ToDecimal(SubtotalLabel1.Text))
                                Else
                                    ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}销售员提成存入" & SubtotalLabel1.Text & " x " & Commission & "% = " & CommissionTotal, Convert.ToDecimal(SubtotalLabel1.Text))
                                End If

                            End If

                        End If


                    End If
                Catch ex As Exception

                End Try

                Try
                    ' The SalesRecord row is built from Orders joined with EmployeeCommission,
                    ' Config and Customers. An existing row for the order is updated; otherwise
                    ' one is inserted.
                    If My.Settings.exSalesRecord AndAlso _销售._orders.Status = "已结账" Then
                        If ModuleMain.SQL_quiry1("SELECT RecordID FROM SalesRecord where OrderID=" & OrderIDTextBox.Text.ToInt, True, False).Length > 0 Then
                            ' The discount is stored as the negated total_discunt ({1}), and the
                            ' order ID fills {0}.
                            SQL_quiry = String.Format(" update SalesRecord set  
           [CustomerID]=Orders.CustomerID
           ,[CustomerName]=Customers.CompanyName
           ,[OrderID]=Orders.[OrderID]
           ,[AlbID]=Orders.AlbaranID
           ,[facID]=Orders.FacturaID
           ,[Discount]={1}
           ,[ExcludingTax]=Orders.PriceBase
           ,[Tax]=Orders.TaxC
           ,[OrderTotal]=Orders.SubTotal
           ,[CommissionRate]=EmployeeCommission.Commission
           ,[Commission]=EmployeeCommission.CommissionTotal
           ,[EmployeeID]=Orders.EmployeeID
           ,[EmployeeName] =Config.UserID
           ,[Remark]=Orders.Remark
           ,[ModifyDate]= GETDATE()   
FROM      Orders LEFT OUTER JOIN
                EmployeeCommission ON Orders.OrderID = EmployeeCommission.Oid LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID LEFT OUTER JOIN
                SalesRecord ON Orders.OrderID = SalesRecord.OrderID
WHERE   Orders.OrderID={0}", OrderIDTextBox.Text.ToInt, -_销售.total_discunt)
                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}销售登记表更新存入" & SubtotalLabel1.Text, Convert.ToDecimal(SubtotalLabel1.Text))
                        Else
                            ' The WHERE on SalesRecord.RecordID being null turns the insert into a
                            ' no-op if a record for this order already exists, so one record is
                            ' kept per order.
                            SQL_quiry = String.Format("INSERT INTO  [SalesRecord]
           ([OrderDate]
           ,[CustomerID]
           ,[CustomerName]
           ,[OrderID]
           ,[AlbID]
           ,[facID]
           ,[Discount]
           ,[ExcludingTax]
           ,[Tax]
           ,[OrderTotal]
           ,[CommissionRate]
           ,[Commission]
           ,[EmployeeID]
           ,[EmployeeName]
            ,[SalesmanID]
           ,[Salesman]
           ,[Remark]
           ,[ModifyDate]
           )
SELECT   Orders.OrderDate, Customers.CustomerID, Customers.CompanyName, Orders.OrderID, Orders.AlbaranID, 
                Orders.FacturaID, {1} as dto, Orders.PriceBase, Orders.TaxC, Orders.SubTotal, EmployeeCommission.Commission, 
                EmployeeCommission.CommissionTotal ,Orders.EmployeeID, Config.UserID,Orders.EmployeeID, Config.UserID, Orders.Remark, GETDATE()
FROM      Orders LEFT OUTER JOIN
                EmployeeCommission ON Orders.OrderID = EmployeeCommission.Oid LEFT OUTER JOIN
                Config ON Orders.EmployeeID = Config.EmployeeID LEFT OUTER JOIN
                Customers ON Orders.CustomerID = Customers.CustomerID LEFT OUTER JOIN
                SalesRecord ON Orders.OrderID = SalesRecord.OrderID
WHERE   SalesRecord.RecordID is null and Orders.OrderID={0}
ORDER BY Orders.OrderID, Orders.OrderDate", OrderIDTextBox.Text.ToInt, -_销售.total_discunt)
                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}销售登记表新存入" & SubtotalLabel1.Text, Convert.ToDecimal(SubtotalLabel1.Text))
                        End If
                    End If
                Catch ex As Exception

                End Try
                ' Settled orders are written to the system log and the sale log as step 7. When
                ' customer logging is on, the customer ledger (cus_log) is updated as well.
                Try
                    If _销售._orders.Status = "已结账" Then
                        _销售._log.sale_Syslog(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}" & _销售._orders.Status, 小计)

                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}7.[" & _销售._orders.Status & "]", 小计)
                        ''客户日志
                        If My.Settings.CusLogEnable Then
                            ' Length is used as a Boolean here, so any non-empty old log number
                            ' picks this path. In it the customer's existing ledger rows are
                            ' rewritten by ID instead of appending new ones.
                            If My.Settings.CusLogModiDelOldLog AndAlso _orderFrom.CusLogModiDelOldLogNo.Length Then

                                Dim NewEmployye As String
                                ' A return moved to a debt document rewrites the sale entry as a
                                ' return. It then writes the received amount as a negative
                                ' payment, either appended or rewriting CusLogModiDelOldLogPayID.
                                ' The debt entry with ReturnToXXStr is written as a positive
                                ' amount.
                                If ReturnToXX退至欠款单据 Then
                                    NewEmployye = $"{PCNameAndUid()}退货 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & _orderFrom.CusLogModiDelOldLogNo
                                    SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & 小计 & " where ID=" & _orderFrom.CusLogModiDelOldLogID
                                    ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    If _销售._orders.Receivd <> 0 Then
                                        If _orderFrom.CusLogModiDelOldLogPayID = 0 Then
                                            ' The padding repeats spaces for the length of
                                            ' "[machine]uid", so follow-up lines line up under the
                                            ' entry that has the machine prefix.
                                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款转付欠款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                        Else
                                            NewEmployye = ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款转付欠款 (流水号" & OrderIDTextBox.Text & ")")
                                            SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & -_销售._orders.Receivd & " where ID=" & _orderFrom.CusLogModiDelOldLogPayID
                                            ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                        End If

                                    End If
                                    ' A payment-delay ID of 0 means there is no row to rewrite, so
                                    ' a new ledger entry is appended instead.
                                    If _orderFrom.CusLogModiDelOldLogPayDelayID = 0 Then
                                        _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ReturnToXXStr, _销售._orders.Receivd)
                                    Else
                                        NewEmployye = ReturnToXXStr
                                        SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & _销售._orders.Receivd & " where ID=" & _orderFrom.CusLogModiDelOldLogPayDelayID
                                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                    End If

                                    ' The return-to-debt state and _orderFrom are reset, so the
                                    ' next save does not rewrite these rows again.
                                    ReturnToXX退至欠款单据 = False
                                    ReturnToXXStr = ""


                                    _orderFrom = New OrderFrom()
                                Else
                                    ' A negative subtotal rewrites the entry as a return and the
                                    ' received amount as a refund. This branch leaves _orderFrom
                                    ' unchanged.
                                    If 小计 < 0 Then
                                        NewEmployye = $"{PCNameAndUid()}退货 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & _orderFrom.CusLogModiDelOldLogNo
                                        SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & 小计 & " where ID=" & _orderFrom.CusLogModiDelOldLogID
                                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                        If _销售._orders.Receivd <> 0 Then
                                            If _orderFrom.CusLogModiDelOldLogPayID = 0 Then
                                                _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                            Else
                                                NewEmployye = ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款 (流水号" & OrderIDTextBox.Text & ")")
                                                SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & -(_销售._orders.Receivd) & " where ID=" & _orderFrom.CusLogModiDelOldLogPayID
                                                ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                            End If
                                        End If
                                    Else
                                        ' A normal settlement rewrites the entry as 结账 with the
                                        ' subtotal, and any received amount as a negative payment.
                                        ' It then clears the return and _orderFrom state.
                                        NewEmployye = $"{PCNameAndUid()}结账 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & _orderFrom.CusLogModiDelOldLogNo
                                        SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & 小计 & " where ID=" & _orderFrom.CusLogModiDelOldLogID
                                        ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                        If _销售._orders.Receivd <> 0 Then
                                            If _orderFrom.CusLogModiDelOldLogPayID = 0 Then
                                                _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                            Else
                                                NewEmployye = ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款 (流水号" & OrderIDTextBox.Text & ")")
                                                SQL_quiry = "Update cus_log set Employye='" & If(NewEmployye, "").Replace("'", "''") & "',SubTotal=" & -(_销售._orders.Receivd) & " where ID=" & _orderFrom.CusLogModiDelOldLogPayID
                                                ModuleMain.SQL_quiry1(SQL_quiry, False, False)
                                            End If
                                        End If
                                        ReturnToXX退至欠款单据 = False
                                        ReturnToXXStr = ""


                                        _orderFrom = New OrderFrom()
                                    End If
                                End If
                                ' After the rewrite, the customer log form is opened for this
                                ' customer.
                                Try
                                    FormCusLog2.cid = Convert.ToInt32(Label_CID.Text)
                                    FormCusLog2.Show()
                                Catch ex As Exception

                                End Try
                            Else
                                ' Append path. LogNo is the document number shown in the ledger
                                ' entry.
                                Dim LogNo = 1
                                Try
                                    ' A pending old number is reused once and then cleared.
                                    ' Otherwise the number is one more than the customer's
                                    ' existing 结账 entries, e.g. 4 earlier entries give 5. If the
                                    ' query fails, 1 is kept.
                                    If _orderFrom.CusLogModiDelOldLogNo IsNot Nothing AndAlso _orderFrom.CusLogModiDelOldLogNo.Length <> 0 Then
                                        LogNo = Convert.ToInt32(_orderFrom.CusLogModiDelOldLogNo)
                                        _orderFrom.CusLogModiDelOldLogNo = ""
                                    Else
                                        SQL_quiry = "select count(ID) from cus_log where  (Employye LIKE '%结账%') AND CID=" & Label_CID.Text.ToInt
                                        LogNo = CInt(ModuleMain.SQL_quiry1(SQL_quiry, False, False)) + 1
                                    End If
                                Catch ex As Exception

                                End Try


                                ' Return to debt appends three entries: the return with the
                                ' subtotal, the refund (only when received is non-zero), and the
                                ' debt entry with ReturnToXXStr. Then the return state is reset.
                                If ReturnToXX退至欠款单据 Then
                                    _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}退货 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & LogNo, 小计)

                                    If _销售._orders.Receivd <> 0 Then
                                        _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款转付欠款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                    End If

                                    _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ReturnToXXStr, _销售._orders.Receivd)
                                    ReturnToXX退至欠款单据 = False
                                    ReturnToXXStr = ""
                                Else
                                    ' A negative subtotal is logged as a return. With
                                    ' CusLogModiDelOldLog on, a refund line is written even when
                                    ' the received amount is 0, followed by a zero-amount 付款单
                                    ' line.
                                    If 小计 < 0 Then
                                        _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}退货 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & LogNo, 小计)
                                        If My.Settings.CusLogModiDelOldLog Then
                                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)

                                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款单 (单号：" & OrderIDTextBox.Text & ")"), 0)
                                        Else
                                            If _销售._orders.Receivd <> 0 Then
                                                _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 退货款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                            End If
                                        End If
                                    Else
                                        ' A sale is logged as 结账 with the subtotal. With
                                        ' CusLogModiDelOldLog on, the payment line is always
                                        ' written plus a zero-amount 付款单 line; otherwise the
                                        ' payment line is written only when money was received.
                                        _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}结账 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & LogNo, 小计)

                                        If My.Settings.CusLogModiDelOldLog Then
                                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)

                                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款单 (单号：" & OrderIDTextBox.Text & ")"), 0)
                                        Else
                                            If _销售._orders.Receivd <> 0 Then
                                                _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), ("".PadLeft(("[" & System.Environment.MachineName & "]" & 当前用户.UidPublic).Length, " "c) & " 付款 (流水号" & OrderIDTextBox.Text & ")"), -_销售._orders.Receivd)
                                            End If
                                        End If
                                    End If

                                End If
                            End If


                        End If
                    Else
                        ' Orders that are not settled are only logged with their status as step 7.
                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}7.[" & _销售._orders.Status & "]", 小计)
                    End If
                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then
                        MsgBox(ex.Message, MsgBoxStyle.Information, "Venta")
                    End If
                End Try
            Else
                ' Insert path for an order that is not yet in the database. The new row is locked
                ' by prefixing "锁定中" to the order's ShipAddress.
                _销售._orders.Status = "锁定中" + _销售._orders.ShipAddress
                Try
                    ' OrderID is ignored so the database assigns it. The returned identity becomes
                    ' the form's order number.
                    Dim NewOrder As Long = _销售._state.fsql.Insert(Of OrdersLite)().AppendData(_销售._orders).IgnoreColumns(Function(a) a.OrderID).ExecuteIdentity()

                    OrderIDTextBox.Text = NewOrder.ToString
                Catch exxx As Exception
                    ' When the insert fails, the count query is repeated and each pass is logged.
                    ' After 20 passes a database-error message is shown and the loop ends.
                    RetryTimes = 0
                    Dim bbbb = ModuleMain.SQL_quiry1("select count(OrderID)  from Orders where OrderID=" & OrderIDTextBox.Text.ToInt, True, False)
                    While bbbb.Length > 0
                        bbbb = ModuleMain.SQL_quiry1("select count(OrderID)  from Orders where OrderID=" & OrderIDTextBox.Text.ToInt, True, False)
                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}数据库销售表出现错误:新建单据出错", Convert.ToDecimal(SubtotalLabel1.Text))
                        RetryTimes = RetryTimes + 1
                        If RetryTimes = 20 Then
                            MsgBoxDS("数据库销售表出现错误，请联系示例科技 555-0100", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                            Exit While
                        End If
                    End While
                End Try
                Try
                    ' A settled new order gets a system log entry, a sale log entry (step 1), a 结账
                    ' ledger line and, when money was received, a negative payment line. Its
                    ' number is the customer's 结账 count + 1.
                    If _销售._orders.Status = "已结账" Then
                        _销售._log.sale_Syslog(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}" & _销售._orders.Status, 小计)

                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}1.[" & _销售._orders.Status & "]", 小计)
                        ' LogNo stays 1 when the count query fails.
                        Dim LogNo = 1
                        Try
                            SQL_quiry = "select count(ID) from cus_log where  (Employye LIKE '%结账%') AND CID=" & Label_CID.Text.ToInt
                            LogNo = CInt(ModuleMain.SQL_quiry1(SQL_quiry, False, False).ToString) + 1
                        Catch ex As Exception

                        End Try

                        _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}结账 (流水号" & OrderIDTextBox.Text & ")" & "   单据编号:" & LogNo, 小计)

                        If _销售._orders.Receivd <> 0 Then
                            _log.Set_log_cus(Convert.ToInt32(Label_CID.Text), $"{PCNameAndUid()}付款 (流水号" & OrderIDTextBox.Text & ")", -_销售._orders.Receivd)
                        End If

                    Else
                        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}1.[{_销售._orders.Status}]", 小计)
                    End If
                Catch ex As Exception

                    If My.Settings.DebugDispSQL Then
                        MsgBox(ex.Message, MsgBoxStyle.Information, "Venta")
                    End If
                End Try

                ' Unless the status box says 服务中, IsEdit is switched on, so the next save of this
                ' order takes the update path instead of inserting again.
                Dim ststr As String = TextBoxStatus.Text
                Select Case ststr
                    Case "服务中"

                    Case Else
                        _销售.IsEdit = True
                End Select
            End If
        Catch ex As Exception
            ' Any unhandled failure in the save shows the message with the last SQL text. It is
            ' logged against the order with the subtotal, or 0 when the label is not numeric.
            MsgBox("err sql save main" & ex.Message & SQL_quiry, MsgBoxStyle.Information, "Venta")
            Dim _suma As Decimal
            _suma = 0
            If IsNumeric(SubtotalLabel1.Text, False) Then

                _suma = Convert.ToDecimal(SubtotalLabel1.Text)

            End If
            _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}err SaveSqlOrders() " + ex.Message & SQL_quiry, _suma)
        End Try
        Try
            ' With the transfer-ticket menu option checked, the saved order's OrderType is set to
            ' 9.
            If 出票类型为调货单进价售价为空ToolStripMenuItem.Checked = True Then
                SQL_quiry = "UPDATE Orders  SET OrderType= " & 9 & " WHERE  OrderID =  " & OrderIDTextBox.Text.ToInt
                ModuleMain.SQL_quiry1(SQL_quiry, False, False)
            End If
        Catch ex As Exception

        End Try

        ' An empty subtotal label is reset to a formatted 0 so the completion log line can convert
        ' it.
        If SubtotalLabel1.Text.Length = 0 Then SubtotalLabel1.Text = FormatNumber_SaleDiamelBits(0)
        _销售._log.sale(OrderIDTextBox.Text.ToInt, $"{PCNameAndUid()}储存单据信息完成", Convert.ToDecimal(SubtotalLabel1.Text))
        Try
            ' When this setting is on and the order number is above 600, an expiry message is
            ' shown in Spanish or Chinese according to the Language setting. The form then closes
            ' and the method exits before the grid is enabled again.
            If My.Settings.IamLanderix AndAlso OrderIDTextBox.Text.ToInt > 600 Then

                If My.Settings.Language = "es-ES" Then
                    MsgBox("Versión demo de vencimiento, si están satisfechos con el sistema. Por favor regístrese para el distribuidor.", MsgBoxStyle.Information, "Venta")
                Else
                    MsgBox("演示版过期，如果您对本系统满意。请向经销商注册.", MsgBoxStyle.Information, "销售")
                End If
                Close()
                Exit Sub
            End If
        Catch ex As Exception

        End Try
        ' Re-enables the grid that was disabled at the start of the save.
        Order_DetailsDataGridView.Enabled = True
    End Sub
#End Region
#End Region

End Class
End Namespace
