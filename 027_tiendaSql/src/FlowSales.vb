' Validates a product code typed into a sales document grid cell and counts the matching products.
' 验证号码 reads the cell's formatted value and hands it to 验证号码II. 验证号码II rewrites the text according
' to settings, runs the product search and leaves the match count in _销售.FindCount. 验证号码UserCode
' calls 验证号码 and reacts to that count: it opens a product picker, shows a "number does not exist"
' error and cancels the edit, or accepts the row and refreshes stock. The methods share state
' through _销售 (FindCount, the NoNeedValidatingAgain codes, CellValidating_Select_Product) and
' _静态.id_from_nemu, and they pass the text "NoNeedCheckExit" to mean a code already accepted.
Option Explicit Off
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports Rookie
Imports Rookie.Component
Imports Microsoft.VisualBasic.CallType
Imports Microsoft.Reporting.WinForms
Imports System.Runtime.CompilerServices
Imports Magicodes.IE.Core
Imports Magicodes.IE.Excel
Imports System.Data.SqlClient
Imports DORVOLIO.SyncDB.MSSQL

Namespace tienda_Sql
Partial Public Class 单据输入处理

    ''' <summary>
    ''' Returns the rewritten search text, or "NoNeedCheckExit" for a code already accepted. Callers
    ''' rely mainly on the side effect in _销售.FindCount, the number of matching products.
    ''' </summary>
    Friend Function 验证号码II(sql_txt As String) As String

        ' A code chosen earlier from a picker is remembered in these fields. When that same text
        ' comes back through validation, it counts as exactly one match and no query is run.
        If _销售.NoNeedValidatingAgainCode = sql_txt OrElse _销售.NoNeedValidatingAgainBarCode = sql_txt Then
            DebugMsg("(5)Order_DetailsDataGridView_CellValidating -号码无需检查 UserCode_Orders-Exit Sub  。【" & _销售.NoNeedValidatingAgainCode & " 】 & /输入【 " & sql_txt & "】")
            _销售.FindCount = 1
            Return "NoNeedCheckExit"
        End If


        ' Counts every validation pass that gets past the short-circuit above.
        _销售.CellValidating_Times += 1

        Try
            Select Case True
                ' Quantity-style input keeps only the text after the first asterisk. For
                ' "3*12345", Index is 1, so Substring(2, 7-1-1) gives "12345". A leading asterisk
                ' (IndexOf = 0) leaves the text unchanged.
                Case sql_txt.IndexOf("*") > 0
                    Dim Index As Integer = sql_txt.IndexOf("*")
                    sql_txt = sql_txt.Substring(sql_txt.IndexOf("*") + 1, sql_txt.Length - Index - 1)
            End Select
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
        End Try

        If My.Settings.Todo1002 AndAlso sql_txt <> "----" AndAlso sql_txt.Length > 0 Then
            Select Case sql_txt.Substring(0, 1)
                Case "+", "-"
                    sql_txt = "0"
            End Select
        End If
        If My.Settings.ScanFirter Then
            sql_txt = sql_txt.Replace("-", "").Replace("'", "")
        End If

        If My.Settings.product_food Then '生鲜码
            Try


                ' Substring(0, 1) throws on empty text. The catch only logs, so the text goes on
                ' unchanged.
                Select Case sql_txt.Substring(0, 1)
                    Case "2"

                        ' A 13-character code starting with "2" keeps its first
                        ' PublicProductFrutaNum characters and is padded with zeros to 13. If that
                        ' value were 7, "2001234567890" would become "2001234000000", so every
                        ' such code with the same prefix finds the same product.
                        If sql_txt.Length = 13 Then
                            sql_txt = sql_txt.Substring(0, PublicProductFrutaNum) + "0000000000000".Substring(PublicProductFrutaNum, 13 - PublicProductFrutaNum)
                        End If
                End Select
            Catch ex As Exception
                If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
            End Try
        End If


        If My.Settings.RemindUseParking Then
            Try
                ' The expected ticket length is the sum of five configured field widths, which
                ' default to 3+1+4+6+6 = 20. Only input of exactly that length is tried as a
                ' parking ticket.
                If sql_txt.Length = CInt(DORVOLIO.vb.MsSQL.GetSettings2("ParkingRate_FEntre_Numeric", 2, "3")) +
                    CInt(DORVOLIO.vb.MsSQL.GetSettings2("ParkingRate_FType_Numeric", 2, "1")) +
                    CInt(DORVOLIO.vb.MsSQL.GetSettings2("ParkingRate_FTime_Numeric", 2, "4")) +
                    CInt(DORVOLIO.vb.MsSQL.GetSettings2("ParkingRate_FDate_Numeric", 2, "6")) +
                    CInt(DORVOLIO.vb.MsSQL.GetSettings2("ParkingRate_F_NumericTicketNO", 2, "6")) Then
                    ' Convert.ToDecimal below needs a numeric total, so a non-numeric label is
                    ' first reset to a formatted zero.
                    If Not IsNumeric(FormOrders.合计Label.Text) Then FormOrders.合计Label.Text = FormatNumber_SaleDiamelBits(0D)
                    ClassParking.CheckParkingPay(sql_txt, Convert.ToDecimal(FormOrders.合计Label.Text), Now())
                    If MsgBoxDS("停车票自动识别？  " & vbCrLf & "条码：" & sql_txt & vbCrLf & vbCrLf & ClassParking.ParkingInfo, "停车票自动识别", "使用停车票自动识别系统吗？  " & vbCrLf & "条码：" & sql_txt & vbCrLf & vbCrLf & ClassParking.ParkingInfoES, "停车票自动识别", False, "", "", "", "", 600, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "") = MsgBoxResult.Ok Then
                        ' After confirmation the search below looks up the product code "parking"
                        ' instead of the ticket number.
                        sql_txt = "parking"
                    End If
                End If
            Catch ex As Exception
                If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
            End Try
        End If
        ' 查找商品 returns how many products match, using the WHERE text kept on _销售. Every later
        ' branch depends on this count.
        _销售.FindCount = 量比折扣Tools.查找商品(sql_txt, _销售.CommandTextOrderFormSearchProductWhere)

        '查找衣服
        If _销售.FindCount = 0 AndAlso Not My.Settings.OrderNoUseBarcodeRopaOrderSerch Then
            Try
                ' Clothing fallback: counts products whose JSON field MU equals the text, or MU
                ' concatenated with Pcolor when sizes are ignored. Single quotes are doubled
                ' inside the literal. SQL_quiry1 returns the scalar count, which is then cast to
                ' Integer.
                Dim where_string As String = "SELECT  count(*)   FROM [Products] "
                If My.Settings.BarcodeRopaOrderSerchNoSize Then
                    where_string = where_string + " where  datalength(fjson)>0 and (dbo.fn_parsejson(fjson, N'MU') + dbo.fn_parsejson(fjson, N'Pcolor')) ='" & sql_txt.Replace("'", "''") & "'"
                Else
                    where_string = where_string + " where  datalength(fjson)>0 and dbo.fn_parsejson(fjson, N'MU') ='" & sql_txt.Replace("'", "''") & "'"
                End If
                where_string = AdvJSON(where_string, True)
                where_string = SQL_quiry1(where_string, True, False)
                If CType(where_string, Integer) > 0 Then
                    FormProduct_TextBoxFind_Text = sql_txt
                    Dim A As Object = FormRopaPopSelect.ShowDialog()
                    If A = DialogResult.Retry Then
                        ' Retry makes sure a placeholder product with code "----", dashed name and
                        ' zero prices exists: the INSERT adds it, and the UPDATE resets any row
                        ' with that code. That placeholder is then used as the selected product.
                        SQL_quiry1("INSERT INTO Products ([UserCode], [BarCode], [ProductName], [PricePurchase], [UnitPrice]) VALUES ('----',N'----',N'- - - - - -',0,0 );update Products set [UserCode]=N'----', [BarCode]=N'----', [ProductName]=N'- - - - - -', [PricePurchase]=0, [UnitPrice]=0  where [UserCode]='----' or [BarCode]=N'----'", False, False)
                        _静态.id_from_nemu = "----"
                        _销售.FindCount = 1
                        '加入新商品
                        _销售.FindCount = _销售.FindCount
                        _销售.CellValidating_Select_Product = True
                        RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.FocusTopDraw, 0)
                    ElseIf A = DialogResult.Yes Then
                        ' Yes takes the UserCode from the picker grid's current row as the
                        ' selected product.
                        _静态.id_from_nemu = FormRopaPopSelect.ProductsDataGridView.Rows(FormRopaPopSelect.ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode").Value.ToString
                        _销售.FindCount = 1
                        _销售.FindCount = _销售.FindCount
                        _销售.CellValidating_Select_Product = True
                    Else
                        ' Any other result clears the selection and selects the cell text with
                        ' Ctrl+A. Clearing the remembered barcode makes the same scan validate
                        ' fully next time.
                        _静态.id_from_nemu = Nothing
                        SendKeys.SendWait("^a")
                        _销售.NoNeedValidatingAgainBarCode = ""
                    End If
                    FormRopaPopSelect.Dispose()
                End If
            Catch ex As Exception
                全局调试.Log("error" & ex.Message)
            End Try
        End If

        ' Last fallback: numeric text with at most five characters once dots are removed is
        ' replaced by "0", and FindCount becomes the number of products coded "0". For example,
        ' "123" becomes "0".
        If _销售.FindCount = 0 AndAlso My.Settings.Todo1004 AndAlso IsNumeric(sql_txt) AndAlso Not sql_txt.Replace(".", "").Length > 5 Then
            sql_txt = "0"
            Dim SelectSQL_text As String = "select count(ProductID) as pcount from Products  WHERE (BarCode = N'" & sql_txt & "') OR (UserCode =  '" & sql_txt & "')"
            Try
                _销售.FindCount = SQL_quiry1(SelectSQL_text, True, False)
            Catch ex As Exception
                If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
            End Try
            _销售.FindCount = _销售.FindCount
        End If

        Return sql_txt
    End Function

    Friend Function 验证号码UserCode(e As DataGridViewCellValidatingEventArgs) As Boolean

        Dim row As DataGridViewRow = _销售.单据DGV.Rows(e.RowIndex)
        DebugMsg("(2) Order_DetailsDataGridView_CellValidating - UserCode_Orders --  ErrorText[" & row.ErrorText & "]")
        Dim Perfect_Sql_Text As Boolean = True
        RaiseEvent Event屏幕回显信息("", True)
        If e.Cancel Then Return Nothing


        ' Rows made read-only after printing are accepted without checking.
        If My.Settings.PrintedNoChgOrdersDetails AndAlso _销售.单据DGV.Rows(_销售.单据DGV.CurrentCell.RowIndex).ReadOnly Then
            Return True
        End If
        Dim OK_change_focus_enterkey As String = ""

        ' OK_change_focus_enterkey is still empty here, so 验证号码 uses the cell's own formatted
        ' value.
        Dim SQL_text As String = 验证号码(e, OK_change_focus_enterkey)
        If ((Not My.Settings.SQLDDNS OrElse My.Settings.ShowPListWhen2SameBarcodeInDDNS)) Then
            If My.Settings.ShowPListWhen2SameBarcode AndAlso _销售.FindCount = 0 Then
                ' Zero matches with the product-list option: the edit is cancelled, so focus stays
                ' in the cell, except on the second-to-last grid row.
                If e.RowIndex = _销售.单据DGV.RowCount - 2 Then
                Else
                    e.Cancel = True
                End If
                Try
                    _销售.Rowid_from_nemu = _销售.单据DGV.CurrentRow.Index
                Catch ex As Exception
                    _销售.Rowid_from_nemu = 0
                End Try
                DebugMsg("CellValidating 打开商品查找界面.sql_txt : " & SQL_text)
                FormProduct_Orders_Format = "Orders"
                FormProduct_TextBoxFind_Text = SQL_text
                _销售.CellValidating_Select_Product = True


                Try

                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.ShowJson弹窗, False)
                    Select Case FormProduct.ShowDialog()

                        Case DialogResult.Yes
                            '查到商品
                            Dim 选择商品的内部编号 As String = FormProduct.ProductsDataGridView.Rows(FormProduct.ProductsDataGridView.CurrentCell.RowIndex).Cells("UserCode").Value.ToString
                            _静态.id_from_nemu = 选择商品的内部编号 '找不到用此号代替
                            ' Remembering the chosen code lets the next validation of that code
                            ' short-circuit in 验证号码II with FindCount = 1.
                            _销售.NoNeedValidatingAgainCode = 选择商品的内部编号
                            SQL_text = "NoNeedCheckExit"
                            RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.ShowJson弹窗, True)
                            e.Cancel = False
                            Return True

                        ' A cancelled picker clears the selection, marks the row with an error and
                        ' returns False at the end.
                        Case Else
                            _静态.id_from_nemu = Nothing
                            e.Cancel = True
                            SendKeys.SendWait("^a")
                            _销售.NoNeedValidatingAgainBarCode = ""
                            row.ErrorText = "号码不存在"
                            Perfect_Sql_Text = False
                            FormProduct.Dispose()
                            RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.ShowJson弹窗, True)
                    End Select

                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.ShowJson弹窗, True)
                End Try
            End If
        End If

        If ((Not My.Settings.SQLDDNS OrElse My.Settings.ShowPListWhen2SameBarcodeInDDNS)) Then
            ' This branch is empty because the zero-match case with the product-list option was
            ' already handled by the picker block above.
            If My.Settings.ShowPListWhen2SameBarcode AndAlso _销售.FindCount = 0 Then
                '有进来所以此处不验证
            ElseIf My.Settings.ShowPListWhen2SameBarcode AndAlso
                _销售.FindCount > 1 Then
                外设.客户显示屏(DORVOLIO.Enums.客显信息.显示查找出的商品列表_提示客户选择, Nothing)

            ElseIf _销售.FindCount = 0 Then

                '没有商品
                _静态.id_from_nemu = Nothing
                ' No product found: the edit is cancelled, the text is selected and the row is
                ' flagged. A toast and the customer display report it.
                e.Cancel = True
                SendKeys.SendWait("^a")
                _销售.NoNeedValidatingAgainBarCode = ""
                row.ErrorText = "号码不存在"

                FormExtensions.ToastOrders(row.ErrorText, AlertType.Error)
                Perfect_Sql_Text = False
                ' When OrderUnRegPDel is off, Escape abandons the edit. Otherwise the
                ' second-to-last row is marked with cancel_row instead of being cancelled.
                If Not My.Settings.OrderUnRegPDel Then
                    e.Cancel = True
                    SendKeys.SendWait("{Escape}")
                Else
                    If e.RowIndex = _销售.单据DGV.RowCount - 2 Then
                        _销售.cancel_row = True
                    Else
                        e.Cancel = True
                    End If
                End If
                外设.客户显示屏(DORVOLIO.Enums.客显信息.没有查到商品_请重试, Nothing)

                Try


                    row.ErrorText = "号码不存在"
                    Dim AA As Object = row.Cells("ProductID_Orders").Value
                    ' The Integer length converts to a Boolean, so a non-empty product ID picks
                    ' the first set of messages. A null Value throws, and the catch shows the
                    ' generic message instead.
                    If row.Cells("ProductID_Orders").Value.ToString.Length Then
                        If My.Settings.Language = "es-ES" Then
                            MsgBox("El Código no existe!", MsgBoxStyle.Information, "Venta")
                        ElseIf My.Settings.Language = "fr-FR" Then
                            MsgBox("LE CODE INVALIDE！", MsgBoxStyle.Information, "VENTE")
                        Else
                            MsgBox("该号码存在空格等非正常字符,请修正商品信息. 或者没有这个号码！", MsgBoxStyle.Information, "销售")

                            '没有这个商品
                        End If
                    Else

                        If My.Settings.Language = "es-ES" Then
                            MsgBox("El Código no existe!", MsgBoxStyle.Information, "Venta")
                        ElseIf My.Settings.Language = "fr-FR" Then
                            MsgBox("LE CODE INVALIDE！", MsgBoxStyle.Information, "VENTE")
                        ElseIf My.Settings.Language = "en" Then
                            MsgBox("Code does not exist!", MsgBoxStyle.Information, "Venta")
                        Else
                            MsgBox("没有这个号码！", MsgBoxStyle.Information, "销售")
                        End If
                        '没有这个商品
                    End If
                    Perfect_Sql_Text = False
                Catch ex As Exception
                    If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
                    MsgBoxDS("没有这个号码！", "销售", "El Código no existe!", "", False, "", "", "Without this number！", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
                    '没有商品
                End Try
            Else
                ' A code accepted through the picker ends validation here with True.
                If SQL_text = "NoNeedCheckExit" Then
                    RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.ShowJson弹窗, True)
                    Return True
                End If
                ' A row holding a product ID starts TimerShowInfo. An empty ID converts to False
                ' and the timer stays off.
                If Not row.Cells("ProductID_Orders") Is Nothing Then '有商品ID 说明存在商品
                    Try
                        If row.Cells("ProductID_Orders").Value.ToString.Length Then _销售.TimerShowInfo.Enabled = True
                        全局调试.Log(Now & "  CellValidating OK 商品存在 : 输入【 " & SQL_text & "】")
                    Catch ex As Exception
                        If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
                    End Try
                End If
            End If
        ElseIf My.Settings.ShowPListWhen2SameBarcode AndAlso _销售.FindCount > 1 Then
            外设.客户显示屏(DORVOLIO.Enums.客显信息.显示查找出的商品列表_提示客户选择, Nothing)
        Else
            ' Reached when SQLDDNS is on without ShowPListWhen2SameBarcodeInDDNS, and not the
            ' multi-match case above. The row is accepted.
            _销售.cancel_row = False
            Try
                If My.Settings.OrderCheckStockInDefaultAlmacen Then
                    If _销售.商品DGV.RowCount > 0 Then
                        ' The warehouse comes from the combo box unless the row's StockID cell
                        ' holds a number.
                        Dim xAlmacenId As Integer = Convert.ToInt32(_销售.ComboBoxAlmacen.SelectedValue)
                        With _销售.单据DGV.Rows(e.RowIndex)
                            If IsNumeric(.Cells("StockID").Value) Then xAlmacenId = CType(.Cells("StockID").Value, Integer)
                        End With

                        ' Sums Units for the first product in 商品DGV in that warehouse. A
                        ' non-numeric result, such as no stock rows, is shown as 0.
                        Dim o As Object = SQL_quiry1("SELECT SUM(Units) AS Units  FROM  Stock where ProductID=" & _销售.商品DGV.Rows(0).Cells("ProductID").Value.ToString & " and StockId=" & xAlmacenId & " GROUP BY StockId", True, False)
                        If Not IsNumeric(o) Then o = 0
                        _销售.商品DGV.Rows(0).Cells("ColumnCurAlmacen").Value = Convert.ToInt32(o)
                    End If
                End If
            Catch ex As Exception
                If My.Settings.DebugDispSQL Then Config_log(DsDebug("") + vbCrLf + ex.Message, True, 0)
            End Try
            全局调试.Log(Now & "  CellValidating OK 商品存在 :  " & SQL_text)
        End If

        Return Perfect_Sql_Text
    End Function

    ''' <summary>
    ''' code_from_nemu, when not empty, replaces the cell's text as the code to validate.
    ''' </summary>
    Friend Function 验证号码(e As DataGridViewCellValidatingEventArgs, Optional code_from_nemu As String = "") As String
        Dim sql_txt As String = If(code_from_nemu.Length > 0, code_from_nemu, e.FormattedValue.ToString)
        ' Empty input cancels the edit and returns "" without any search. FindCount keeps its
        ' previous value.
        If sql_txt.Length = 0 Then
            e.Cancel = True
            Return ""
        End If
        Return 验证号码II(sql_txt)
    End Function
End Class
End Namespace
