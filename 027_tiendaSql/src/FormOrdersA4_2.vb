Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json.Linq
Imports Ticket = DORVOLIO.vb.Report.Order_Details_TicketTableAdapter

Namespace tienda_Sql
''' <summary>
''' The A4 of an order in the new format (OrderFormatNewA4), as the print program's 打印大票: on Load the order
''' Prn_OrderID is read and shown as its delivery note or invoice, with its tax grid; then it is saved as PDF
''' (输出PDF or PublicReportAutoExpPDF), left as a preview (PRINT_PREVIEW), or printed at once and closed. This
''' program's settings stand where the print program reads its own under the same names, and the order's rows
''' where it reads its text boxes.
''' </summary>
Partial Class FormOrdersA4_2
    Private 单 As DataRow
    Private 客户 As DataRow
    Private FacturaID As String = ""
    Private ReadOnly 参数 As New Dictionary(Of String, ReportParameter)
    Private Shared ReadOnly 基本 As String() = {"Name1", "Name2", "Tax_NO", "Adress", "Postcode", "Tlf", "fax", "AlbaranID", "FacturaID", "PedidoID", "Fecha", "ClientID", "CustomerTlf", "Remark", "CustomerCompanyName", "CustomerAdress", "CustomerCitys", "Total", "PayMode", "CTaxNo", "Dto", "DtoTotal"}

    Public Sub New()
        InitializeComponent()
        reloadTimes = 10
        SpecQueryString = ""
        PrnFacturaIvaDetails = True
        baseIva1 = "BASE IVA"
        TaxTotal1 = "IVA"
    End Sub

    Private Sub FormOrdersA4_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        reloadTimes = 0
        Reload()
    End Sub

    ''' <summary>The column of a row as text: "" for no row or NULL.</summary>
    Private Shared Function V(r As DataRow, c As String) As String
        Return If(r Is Nothing, "", r(c).ToString())
    End Function

    ''' <summary>A key of a JSON text (the fjson columns) as text: "" when there is none.</summary>
    Private Shared Function Json值(json As String, key As String) As String
        Try
            Return JObject.Parse(json)(key).ToString()
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub Reload()
        If Prn_OrderID = 0 Then Return
        DORVOLIO.vb.Orders.Set_log_sale_local(Prn_OrderID.ToString(), "(" & My.Computer.Name & ") 打印A4开始", 0, "")
        reportType = ptype
        ' Header, order, customer and tax totals are filled apart, each with only part of the order.
        jalvitiaDataSet.EnforceConstraints = False
        Try
            DataTableA4TableAdapter.FillByOrderID(jalvitiaDataSet.DataTableA4, Prn_OrderID)
            OrderDetails_TaxTableAdapter.Fill(jalvitiaDataSet.OrderDetails_Tax, Prn_OrderID)
            OrdersTableAdapter.FillByOrderID(jalvitiaDataSet.Orders, Prn_OrderID)
            单 = jalvitiaDataSet.Orders.Rows(0)
            CustomersTableAdapter.FillByCustomerID(jalvitiaDataSet.Customers, CInt(单("CustomerID")))
            客户 = jalvitiaDataSet.Customers.Rows(0)
        Catch ex As Exception
        End Try
        ' An invoice number of "0" or one that is no number means a delivery note.
        FacturaID = V(单, "FacturaID")
        If Not IsNumeric(FacturaID) OrElse FacturaID = "0" Then FacturaID = ""
        Try
            Order_Details_TicketBindingSource.DataMember = ""
            Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetDataSet(LinesSql(), ConPublic.ConnectionString, Nothing).Tables(0)
        Catch ex As Exception
        End Try
        Try
            If reportType = 1001 OrElse reportType = 1002 OrElse FacturaID = "" Then FillALB() Else FillFAC()
            ReportViewer1.RefreshReport()
            ' A PDF goes before the preview, the preview before printing at once (which closes the form).
            If 输出PDF OrElse PublicReportAutoExpPDF Then
                AutoExpPDF()
            ElseIf My.Settings.PRINT_PREVIEW Then
                WindowState = FormWindowState.Maximized
            Else
                WindowState = FormWindowState.Minimized
                ButtonPrint.PerformClick()
            End If
        Catch ex As Exception
            Log(ex.Message, "")
            If reloadTimes < 10 Then
                reloadTimes += 1
                Reload()
                Log("OID:" & Prn_OrderID & " . 重试：" & reloadTimes, "")
            Else
                My.Forms.FormOuput.Show()
                My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                Log("重试超10次，OID" & Prn_OrderID, "")
            End If
        End Try
        DORVOLIO.vb.Orders.Set_log_sale_local(Prn_OrderID.ToString(), "(" & My.Computer.Name & ") 打印A4结束", 0, "")
    End Sub

    ''' <summary>
    ''' The query of the order's lines: SpecQueryString, else the DetailsTicketSQL setting ("OID" standing for the
    ''' order), else the one the format's 22nd character names, the eighth price for a customer marked ibee (23rd
    ''' character), the employee discount (reportType 1001) or commission (1002), the second price (PVS), or the
    ''' sort settings.
    ''' </summary>
    Private Function LinesSql() As String
        Dim s = My.Settings
        Dim id = CStr(Prn_OrderID)
        If SpecQueryString <> "" Then Return SpecQueryString.Replace("OID", id)
        If s.DetailsTicketSQL <> "" Then Return s.DetailsTicketSQL.Replace("OID", id)
        Dim fmt = If(FacturaID = "", s.Albformat, s.Facformat)
        If Len(fmt) > 21 Then
            Select Case fmt.Substring(21, 1)
                Case "1" : Return Ticket.FillByESP(id)
                Case "2" : Return Ticket.FillByCHN(id)
                Case "3" : Return If(s.OrderUseBarCode, Ticket.FillByRemoveChnBarcode(id), Ticket.FillByRemoveChnBarcode2(id))
            End Select
        End If
        If Len(fmt) > 22 AndAlso fmt.Substring(22, 1) = "1" AndAlso FacturaID <> "" AndAlso Json值(V(客户, "fjson"), "ibee") = "True" Then Return Ticket.FillByPrice8(id)
        If reportType = 1001 Then Return Ticket.FillByEDiscount(id)
        If reportType = 1002 Then Return Ticket.FillByEDC(id)
        If PVS Then Return Ticket.FillByWANGYIPrecio2(id)
        If s.OrderOrderByLast2Codes Then Return If(s.OrderUseBarCode, Ticket.FillByLast2BarCodes(id), Ticket.FillByLast2Codes(id))
        If s.OrderOrderByLastCode Then Return If(s.OrderUseBarCode, Ticket.FillByLastBarCode(id), Ticket.FillByLastCode(id))
        If s.OrderPrnById Then Return Ticket.FillByUserCode(id)
        If s.OrderA4_NoSort Then Return Ticket.Fill(id)
        Return Ticket.FillByBarCode(id)
    End Function

    ''' <summary>The report's parameters of the order by name: the shop from the settings, the order and its customer.</summary>
    Private Sub 参数Fill()
        Dim s = My.Settings
        Dim fechaDate As Date = Now
        Try
            ' The order's date is printed, its required date when OrderSaveTime is set.
            fechaDate = CDate(单(If(s.OrderSaveTime, "RequiredDate", "OrderDate")))
        Catch ex As Exception
        End Try
        Dim fecha = fechaDate.ToString()
        Select Case s.DateFormat
            Case 2 : fecha = Format(fechaDate, "f")
            Case 1 : fecha = Format(fechaDate, "g")
            Case 0 : fecha = Format(fechaDate, "d/M/yyyy H:mm")
        End Select
        Dim factura = FacturaID
        If s.Use3SerialFacturaID AndAlso V(单, "FacturaID3").Length > 0 Then
            factura = s.F3_Txt & V(单, "FacturaID3")
        ElseIf s.Use3SerialFacturaID AndAlso V(单, "FacturaID2").Length > 0 Then
            factura = s.F2_Txt & V(单, "FacturaID2")
        End If
        Dim remark = V(单, "Remark")
        If s.OrderA4PrnFoot Then remark = s.foot_txt & "     " & vbCrLf & V(单, "Remark").Replace(vbCrLf, " ")
        If s.ReportA4_withPayMode Then
            Dim payModes = ""
            If Val(V(单, "Cash")) <> 0 Then payModes = multi_leng_str.pay4cash_txt & "/ "
            If Val(V(单, "VISA")) <> 0 Then payModes &= multi_leng_str.pay4card_txt & "/ "
            If Val(V(单, "PayOthers")) <> 0 Then payModes &= multi_leng_str.pay4others_txt & "/ "
            If Val(V(单, "Bank")) <> 0 Then payModes &= multi_leng_str.pay4banco_txt
            remark = payModes & vbCrLf & V(单, "Remark").Replace(vbCrLf, " ")
        End If
        Dim dto2 = Json值(V(单, "fjson"), "Dto2")
        remark &= "   Dto2:" & If(IsNumeric(dto2), dto2, "0")
        Dim total = V(单, "SubTotal")
        If reportType = 1001 OrElse reportType = 1002 Then total = V(单, If(reportType = 1001, "ETotal", "ECTotal"))
        Dim payMode = V(单, "PayMode")
        Try
            If payMode = "Dinero." Then payMode = DORVOLIO.vb.MsSQL.GetSettings2("DSP_Cash", CInt(s.PrintTicketLang1) + 2, "Efectivo")
        Catch ex As Exception
        End Try
        Dim cTaxNo = V(客户, "TaxNumber")
        If V(客户, "TaxNumber2").Length > 0 Then cTaxNo &= vbCrLf & V(客户, "TaxNumber2")
        Dim dtoTotal = "0"
        Try
            dtoTotal = CStr(-CDbl(If(V(单, "ShipName") = "", "0", V(单, "ShipName"))))
        Catch ex As Exception
        End Try
        Dim vendedor = V(单, "EmployeeID")
        Try
            vendedor &= " " & CStr(New jalvitiaDataSetTableAdapters.ConfigTableAdapter().ScalarQueryUID(CInt(vendedor)))
        Catch ex As Exception
        End Try
        参数.Clear()
        For Each p In {New ReportParameter("Name1", s.CompanyName), New ReportParameter("Name2", s.CompanyName2),
                       New ReportParameter("Tax_NO", If(s.PrintTicketLang1 = "4", s.TaxNo, s.CIF_text & " " & s.TaxNo)), New ReportParameter("Adress", s.Adress),
                       New ReportParameter("Postcode", s.PostalCode & "  " & s.City & "  " & s.Region), New ReportParameter("Tlf", "Tel:" & s.Phone),
                       New ReportParameter("fax", "Fax:" & s.Fax), New ReportParameter("AlbaranID", V(单, "AlbaranID")), New ReportParameter("FacturaID", factura),
                       New ReportParameter("PedidoID", CStr(Prn_OrderID)), New ReportParameter("Fecha", fecha), New ReportParameter("ClientID", V(单, "CustomerID")),
                       New ReportParameter("CustomerTlf", V(客户, "Phone")), New ReportParameter("Remark", remark.Replace(vbCrLf, " ")),
                       New ReportParameter("CustomerCompanyName", V(客户, "CompanyName")), New ReportParameter("CustomerAdress", V(客户, "Address") & "  " & V(客户, "AddressNumber")),
                       New ReportParameter("CustomerCitys", V(客户, "PostalCode") & "   " & V(客户, "City") & "    " & V(客户, "Region")),
                       New ReportParameter("Total", FormatNumber_SaleDiamelBits(Val(total))), New ReportParameter("PayMode", payMode), New ReportParameter("CTaxNo", cTaxNo),
                       New ReportParameter("Dto", If(V(单, "Discount") = "", "0", V(单, "Discount"))), New ReportParameter("DtoTotal", dtoTotal),
                       New ReportParameter("Vendedor", vendedor), New ReportParameter("BaseTotal", If(PrnFacturaIvaDetails, baseIva1, V(单, "PriceBase"))),
                       New ReportParameter("TaxTotal", If(PrnFacturaIvaDetails, TaxTotal1, V(单, "TaxC"))), New ReportParameter("AttchTax", V(单, "AttachTax")),
                       New ReportParameter("AppPath", AppPath & "\Bakup\Photo\"), New ReportParameter("V1981", CStr(V(单, "ValueAddTax") = "19811110.0000")),
                       New ReportParameter("FormatNumber_SaleDiamelBits", s.MainSaleDiamelBits.ToString()), New ReportParameter("DiamelBits", If(s.TicketCantDemil, s.DiamelBits.ToString(), "0"))}
            参数(p.Name) = p
        Next
    End Sub

    ''' <summary>Sets the parameters named (those the template declares) on the report.</summary>
    Private Sub 设参数(names As String(), ParamArray more As String())
        ReportViewer1.LocalReport.SetParameters(names.Concat(more).Select(Function(n) 参数(n)).ToArray())
    End Sub

    ''' <summary>The delivery note: the Albaran2013 template of reportType's or the language's folder, with the format.</summary>
    Private Sub FillALB()
        Dim s = My.Settings
        Dim albformat = s.Albformat
        Try
            ' A format that reads as the number 0 is the default one.
            If albformat = 0 Then albformat = "0000000000902220000000"
        Catch ex As Exception
        End Try
        参数Fill()
        If s.A4withClientContactName Then 参数("CustomerCompanyName") = New ReportParameter("CustomerCompanyName", V(客户, "CompanyName") & " 联系人: " & V(客户, "ContactName"))
        Dim dir = AppPath & "\Order\A4-Albaran\"
        If reportType <> 0 And File.Exists(dir & "lang" & reportType & "\Albaran2013.rdlc") Then
            ReportViewer1.LocalReport.ReportPath = dir & "lang" & reportType & "\Albaran2013.rdlc"
        Else
            ReportViewer1.LocalReport.ReportPath = dir & If(s.PrintTicketLang1 = "1", "lang1\", "") & "Albaran2013.rdlc"
        End If
        ReportPath = ReportViewer1.LocalReport.ReportPath
        Me.Text = "打印预览" & ReportPath
        Try
            If s.orders_PicCol_show Then
                设参数(基本, "BaseTotal", "TaxTotal", "AttchTax", "AppPath")
            Else
                参数("Albformat") = New ReportParameter("Albformat", albformat)
                参数("LINE") = New ReportParameter("LINE", albformat.Substring(8, 2))
                设参数(基本, "Vendedor", "FormatNumber_SaleDiamelBits", "DiamelBits", "Albformat", "LINE")
            End If
        Catch ex As Exception
            设参数(基本, "BaseTotal", "TaxTotal", "AttchTax", "FormatNumber_SaleDiamelBits", "DiamelBits")
        End Try
    End Sub

    ''' <summary>The invoice: Factura2013 for a format of its own, else the template its tax, customer or details ask for.</summary>
    Private Sub FillFAC()
        Dim s = My.Settings
        Dim facformat = If(s.Facformat = "0", "00000000000000000000", s.Facformat)
        参数Fill()
        Dim dir = AppPath & "\Order\A4-Factura\"
        Dim taxInclude = V(单, "TaxInclude") = "True"
        Try
            Dim tax = CDbl(V(单, "TaxC"))
            If facformat <> "00000000000000000000" Then
                If s.PrintTicketLang1 = "1" Then
                    ReportViewer1.LocalReport.ReportPath = dir & "lang1\Factura2013.rdlc"
                ElseIf reportType <> 0 And File.Exists(dir & "lang" & reportType & "\Factura2013.rdlc") Then
                    ReportViewer1.LocalReport.ReportPath = dir & "lang" & reportType & "\Factura2013.rdlc"
                Else
                    ReportViewer1.LocalReport.ReportPath = dir & "Factura2013.rdlc"
                End If
            ElseIf tax = 0 And Not s.OrdersImp2Codes Then
                参数("BaseTotal") = New ReportParameter("BaseTotal", V(单, "PriceBase"))
                参数("TaxTotal") = New ReportParameter("TaxTotal", V(单, "TaxC"))
                ReportViewer1.LocalReport.ReportPath = dir & "FacturaIvaOut.rdlc"
            ElseIf s.Order_Customer Then
                If s.PrintTicketLang1 = "1" Then
                    ReportViewer1.LocalReport.ReportPath = AppPath & "\Order\ReportA4\lang1\FacturaIvaDetails.rdlc"
                Else
                    ReportViewer1.LocalReport.ReportPath = If(s.Orders_Cus_FacturaPath <> "", s.Orders_Cus_FacturaPath, dir & "Cus\Factura.rdlc")
                End If
            Else
                ReportViewer1.LocalReport.ReportPath = dir & If(taxInclude, "", "IvaNoInc\") & "FacturaIvaDetails.rdlc"
            End If
        Catch ex As Exception
            ReportViewer1.LocalReport.ReportPath = dir & "Factura.rdlc"
        End Try
        ReportPath = ReportViewer1.LocalReport.ReportPath
        Me.Text = "打印预览" & ReportPath
        Try
            If facformat <> "00000000000000000000" Then
                ' Without tax the format's 20th character is 1.
                If CDbl(V(单, "TaxC")) = 0 Then facformat = facformat.Substring(0, 19) & "1" & facformat.Substring(20)
                参数("Albformat") = New ReportParameter("Albformat", facformat)
                Dim taxType = V(单, "TaxType")
                Select Case If(IsNumeric(taxType), CInt(taxType), -1)
                    Case 0 : taxType = "no-calc"
                    Case 1 : taxType = "ivanoinc"
                    Case 11 : taxType = "ivanoinc/req"
                    Case 12 : taxType = "ivanoinc/reqinc"
                    Case 2 : taxType = "iva"
                    Case 21 : taxType = "iva/req"
                    Case 22 : taxType = "iva/reqinc"
                    Case 3 : taxType = "isla"
                    Case 4 : taxType = "exp"
                End Select
                参数("TaxType") = New ReportParameter("TaxType", taxType)
                设参数(基本, "Vendedor", "BaseTotal", "TaxTotal", "AttchTax", "FormatNumber_SaleDiamelBits", "DiamelBits", "V1981", "Albformat", "TaxType")
            Else
                设参数(基本, "BaseTotal", "TaxTotal", "AttchTax", "FormatNumber_SaleDiamelBits", "DiamelBits", "V1981")
            End If
        Catch ex As Exception
            设参数(基本, "BaseTotal", "TaxTotal", "AttchTax")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the report as Desktop\EXP_PDF\Factura_n.pdf (an invoice; with three series under the series' folder and
    ''' name) or Order_n_Factura_.pdf, gives its name in ClassExpToFile.AutoExpPDFFilename and closes the form.
    ''' </summary>
    Private Sub AutoExpPDF()
        Dim s = My.Settings
        Dim bytes As Byte() = ReportViewer1.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim fileName = "Order_" & Prn_OrderID & "_Factura_" & FacturaID
        If FacturaID <> "" Then
            fileName = "Factura_" & FacturaID
            If s.Use3SerialFacturaID AndAlso V(单, "FacturaID3").Length > 0 Then
                fileName = s.F3_Txt & "\" & s.F3_Txt & V(单, "FacturaID3")
            ElseIf s.Use3SerialFacturaID AndAlso V(单, "FacturaID2").Length > 0 Then
                fileName = s.F2_Txt & "\" & s.F2_Txt & V(单, "FacturaID2")
            End If
        End If
        DORVOLIO.ClassExpToFile.AutoExpPDFFilename = My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & fileName & ".pdf"
        My.Computer.FileSystem.CreateDirectory(Path.GetDirectoryName(DORVOLIO.ClassExpToFile.AutoExpPDFFilename))
        File.WriteAllBytes(DORVOLIO.ClassExpToFile.AutoExpPDFFilename, bytes)
        Close()
    End Sub

    ''' <summary>Prints AlbaranP copies of a delivery note or FacturaP of an invoice as FormOrdersA4 does, then closes.</summary>
    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        Try
            Using a4 As New FormOrdersA4
                For i = 1 To If(FacturaID = "", My.Settings.AlbaranP, My.Settings.FacturaP)
                    a4.Export(ReportViewer1)
                    a4.m_currentPageIndex = 0
                    a4.Print()
                Next
            End Using
        Catch ex As Exception
        End Try
        Close()
    End Sub

    ''' <summary>
    ''' Mono's Show, after a Load that printed or saved the PDF and closed the form, asks a form that is not in its
    ''' normal state for its window again, which the close disposed (ObjectDisposedException to the caller).
    ''' </summary>
    Private Sub FormOrdersA4_2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>Mono's Show adds the form to Application.OpenForms after its Load, also when the Load closed it: it is taken off again.</summary>
    Protected Overrides Sub SetVisibleCore(value As Boolean)
        MyBase.SetVisibleCore(value)
        If IsDisposed Then OnHandleDestroyed(EventArgs.Empty)
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Close()
    End Sub

    Private Sub ButtonPDF_Click(sender As Object, e As EventArgs) Handles ButtonPDF.Click
        AutoExpPDF()
    End Sub

    Private Sub ButtonPageSetup_Click(sender As Object, e As EventArgs) Handles ButtonPageSetup.Click
        FormPageSetup.ShowDialog()
    End Sub

    ''' <summary>KeyPreview is set: F11 prints, Esc closes.</summary>
    Private Sub FormOrdersA4_2_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F11 Then ButtonPrint.PerformClick()
        If e.KeyCode = Keys.Escape Then Close()
    End Sub
End Class
End Namespace
