' Lets the orders form set, clear or auto-number one of three invoice series (A, B, C) for the
' current order, kept in the InvoiceSerial entity at _销售._orders.FacturaSeriels and saved through
' fsql. GodMode2 creates that row on first use, asks for the new number, rejects numbers already
' used in any series, copies header details from the matching InvoiceSerialInfo row and saves.
' Afterwards 使用两套发票_标签展示 calls 刷新多发票序列 to refresh menu captions and tags, then picks the number
' the office label shows. 非空非零 is the shared "holds a real number" test.
Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' textbox1 is late-bound: its Name picks the series and its Tag carries that series' current
    ''' number.
    ''' </summary>
    Private Sub GodMode2(textbox1)
        Try
            ' The row has to exist before any field below is assigned; the inserted entity is kept
            ' so the later Update can find it by key.
            If _销售._orders.FacturaSeriels Is Nothing Then
                Dim new1 As New DORVOLIO.Models.Entity.InvoiceSerial
                new1.OrderID = OrderIDTextBox.Text.ToInt
                Dim f = _销售._state.fsql.Insert(Of DORVOLIO.Models.Entity.InvoiceSerial)().AppendData(new1).ExecuteInserted().First()
                _销售._orders.FacturaSeriels = f
            End If

            ' These defaults stay when the Name matches no series; 列名 is not read afterwards.
            Dim 类型 As String = "订单"
            Dim 列名 As String = "AlbaranID"
            Select Case textbox1.Name.ToString
                Case "menuInvoiceA"
                    类型 = "发票A" : 列名 = "InvoiceA"
                Case "menuInvoiceB"
                    类型 = "发票B" : 列名 = "InvoiceB"
                Case "menuInvoiceC"
                    类型 = "发票C" : 列名 = "InvoiceC"
            End Select

            ' Prefills the input box with the current number if it is nonzero, otherwise with
            ' "auto".
            Dim su As String = If(非空非零(textbox1.Tag), textbox1.tag?.ToString, "auto")


            Dim ID2 As String = InputBox($"原{类型}:{textbox1.Tag?.ToString}" & vbCrLf &
                                         $"输入新{类型}:", "超级用户  ", su)
            ' Cancelling or clearing the box leaves the method at once, so nothing is saved and
            ' the labels are not refreshed.
            If String.IsNullOrEmpty(ID2) Then Return
            If ID2.IsNumeric Then
                ' Nullable so that entering 0 can store Nothing and clear the series.
                Dim i As Integer? = Convert.ToInt32(ID2)
                Dim newNumber As Integer = Convert.ToInt32(ID2)

                If i = 0 Then
                    MsgBox($"取消发票号.{vbCrLf}Cancelar número de factura.")
                    i = Nothing
                Else
                    ' A non-zero number other than the current one is rejected if it already
                    ' appears in any of the three series on any row.
                    If Convert.ToInt32(textbox1.Tag) <> newNumber AndAlso _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerial)().Where(Function(x) x.InvoiceA.Value = newNumber OrElse x.InvoiceB.Value = newNumber OrElse x.InvoiceC.Value = newNumber).Count > 0 Then
                        MsgBox($"票号重复,请重新选择票号.{vbCrLf}Número duplicado, vuelva a seleccionar el nuevo número")
                        ' The prompt reopens recursively; the inner call saves and refreshes by
                        ' itself, so the outer call must return straight away to avoid a second
                        ' save.
                        GodMode2(textbox1)
                        Return
                    End If
                End If
                Select Case textbox1.Name.ToString
                    Case "menuInvoiceA"
                        _销售._orders.FacturaSeriels.InvoiceA = i
                    Case "menuInvoiceB"
                        _销售._orders.FacturaSeriels.InvoiceB = i
                    Case "menuInvoiceC"
                        _销售._orders.FacturaSeriels.InvoiceC = i
                End Select
            ElseIf ID2 = "auto" Then
                Select Case textbox1.Name.ToString
                    Case "menuInvoiceA"
                        _销售._orders.FacturaSeriels.InvoiceA = _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerial).Max(Function(x) x.InvoiceA) + 1
                    Case "menuInvoiceB"
                        _销售._orders.FacturaSeriels.InvoiceB = _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerial).Max(Function(x) x.InvoiceB) + 1
                    Case "menuInvoiceC"
                        _销售._orders.FacturaSeriels.InvoiceC = _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerial).Max(Function(x) x.InvoiceC) + 1
                End Select
            End If

            ' nx selects the InvoiceSerialInfo row by position: A uses 0, B uses 1, C uses 2.
            Dim nx As Integer = 0
            Select Case textbox1.Name.ToString
                Case "menuInvoiceA"
                    textbox1.Text = "发票A : " & _销售._orders.FacturaSeriels.InvoiceA
                    textbox1.Tag = _销售._orders.FacturaSeriels.InvoiceA
                    nx = 0
                Case "menuInvoiceB"
                    textbox1.Text = "发票B : " & _销售._orders.FacturaSeriels.InvoiceB
                    textbox1.Tag = _销售._orders.FacturaSeriels.InvoiceB
                    nx = 1
                Case "menuInvoiceC"
                    textbox1.Text = "发票C : " & _销售._orders.FacturaSeriels.InvoiceC
                    textbox1.Tag = _销售._orders.FacturaSeriels.InvoiceC
                    nx = 2
            End Select
            ' Reads the (nx+1)th info row; its header fields are copied onto this order's row, so
            ' the invoice holds its own copy.
            Dim 基础信息 = _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerialInfo)().Limit(1).Skip(nx).First
            _销售._orders.FacturaSeriels.InvoiceTitle = 基础信息.InvoiceTitle
            _销售._orders.FacturaSeriels.InvoiceTitle2 = 基础信息.InvoiceTitle2
            _销售._orders.FacturaSeriels.TaxNumber = 基础信息.TaxNumber
            _销售._orders.FacturaSeriels.Phone = 基础信息.Phone
            _销售._orders.FacturaSeriels.Address = 基础信息.Address
            _销售._orders.FacturaSeriels.City = 基础信息.City
            _销售._orders.FacturaSeriels.Region = 基础信息.Region
            _销售._orders.FacturaSeriels.PostalCode = 基础信息.PostalCode
            ' SetSource updates the existing row matched by the entity's key.
            _销售._state.fsql.Update(Of DORVOLIO.Models.Entity.InvoiceSerial)().SetSource(_销售._orders.FacturaSeriels).ExecuteAffrows()

            ' The checkbox is ticked when any series holds a value; a series cleared with 0 is
            ' Nothing and does not count.
            If _销售._orders.FacturaSeriels IsNot Nothing AndAlso (_销售._orders.FacturaSeriels.InvoiceA IsNot Nothing AndAlso Not String.IsNullOrEmpty(_销售._orders.FacturaSeriels.InvoiceA.ToString) OrElse _销售._orders.FacturaSeriels.InvoiceB IsNot Nothing AndAlso Not String.IsNullOrEmpty(_销售._orders.FacturaSeriels.InvoiceB.ToString) OrElse
                _销售._orders.FacturaSeriels.InvoiceC IsNot Nothing AndAlso Not String.IsNullOrEmpty(_销售._orders.FacturaSeriels.InvoiceC.ToString)) Then
                CheckBoxFac.Checked = True
            Else
                CheckBoxFac.Checked = False
            End If
        Catch ex As Exception
            ' On error only the message is shown; the label refresh after the Try still runs.
            MsgBox(ex.Message)
        End Try
        使用两套发票_标签展示()
    End Sub

    ''' <summary>
    ''' False for Nothing, empty text or numeric zero, e.g. 0 gives False and 15 gives True; text
    ''' that is not a number, such as "auto", makes Convert.ToDecimal throw.
    ''' </summary>
    Public Function 非空非零(obj As Object) As Boolean
        Return obj IsNot Nothing AndAlso Not String.IsNullOrEmpty(obj.ToString) AndAlso Convert.ToDecimal(obj) <> 0
    End Function

    Private Sub 使用两套发票_标签展示()
        刷新多发票序列()
        Try
            ' With multiple series enabled, the first nonzero of A, B, C is shown and the method
            ' returns, skipping the checks below; with none set the placeholder is shown and the
            ' checks below still run.
            If _销售._公共.appSetting.UseMoreFacturaSeriel AndAlso _销售._orders.FacturaSeriels IsNot Nothing Then
                If 非空非零(_销售._orders.FacturaSeriels.InvoiceA) Then
                    LabelFacOffice.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceA}"
                    Return
                ElseIf 非空非零(_销售._orders.FacturaSeriels.InvoiceB) Then
                    LabelFacOffice.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceB}"
                    Return
                ElseIf 非空非零(_销售._orders.FacturaSeriels.InvoiceC) Then
                    LabelFacOffice.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceC}"
                    Return
                Else
                    LabelFacOffice.Text = "________"

                End If
            End If
            ' Otherwise the third invoice label has priority over FacturaID2TextBox, and each is
            ' shown with its own prefix from settings.
            If LabelFac3.Text.IsNumeric AndAlso Convert.ToInt32(LabelFac3.Text) > 0 AndAlso LabelFac3.Text <> "________" Then
                LabelFac3.Visible = True
                FacturaID2TextBox.Visible = False
                FacturaIDTextBox.Visible = False
                LabelFacOffice.Text = My.Settings.F3_Txt & LabelFac3.Text
            ElseIf FacturaID2TextBox.Text.Length > 0 Then
                LabelFac3.Visible = False
                FacturaID2TextBox.Visible = True
                FacturaIDTextBox.Visible = False
                LabelFacOffice.Text = My.Settings.F2_Txt & FacturaID2TextBox.Text
            End If
        Catch ex As Exception
            ' Errors are only logged, and only when the debug setting is on.
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub
    Private Sub 刷新多发票序列()
        If _销售._公共.appSetting.UseMoreFacturaSeriel Then
            menuInvoiceA.Visible = True
            menuInvoiceB.Visible = True
            menuInvoiceC.Visible = True
            ' Titles of all info rows in query order; indexing a(0) to a(2) needs at least three
            ' rows.
            Dim a As List(Of String) = _销售._state.fsql.Select(Of DORVOLIO.Models.Entity.InvoiceSerialInfo)().ToList(Function(x) x.InvoiceTitle)
            ' The default caption is used when that row's title is Nothing.
            menuInvoiceA.Text = If(a(0), "发票A : ")
            menuInvoiceB.Text = If(a(1), "发票B : ")
            menuInvoiceC.Text = If(a(2), "发票C : ")

            ' Tags are reloaded from the stored numbers so the next GodMode2 call sees the current
            ' values.
            If _销售._orders.FacturaSeriels IsNot Nothing Then
                menuInvoiceA.Tag = _销售._orders.FacturaSeriels.InvoiceA
                menuInvoiceB.Tag = _销售._orders.FacturaSeriels.InvoiceB
                menuInvoiceC.Tag = _销售._orders.FacturaSeriels.InvoiceC
                If 非空非零(_销售._orders.FacturaSeriels.InvoiceA) Then menuInvoiceA.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceA}"
                If 非空非零(_销售._orders.FacturaSeriels.InvoiceB) Then menuInvoiceB.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceB}"
                If 非空非零(_销售._orders.FacturaSeriels.InvoiceC) Then menuInvoiceC.Text = $"{_销售._orders.FacturaSeriels.InvoiceTitle} : {_销售._orders.FacturaSeriels.InvoiceC}"
            End If
        End If
    End Sub
End Class
End Namespace
