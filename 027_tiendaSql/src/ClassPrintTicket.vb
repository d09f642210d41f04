' Builds plain-text receipt tickets for an order stored in SQL Server and either shows them in an
' on-screen preview or sends them to a network printer. printIt is the entry point. It puts the
' order id, invoice text and print flag into a JObject, merges in the local configuration, and for
' the "auto" and "ED" modes also adds the customer fields. It then hands that JObject to printone
' or printoneED. Both renderers read the order header and detail rows through QueryOrderValue and
' direct readers, lay the text out in fixed-width columns, and either fill the preview on UcLog1
' or call Class_ESC_POS.Prn_txt. OrderTotal computes the order total and writes it back to
' Orders.SubTotal, so every rendered ticket also updates that column. IMP_Ticket_head builds a
' separate ticket header from application settings only.
Imports System.Data.SqlClient
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.vb
Imports DORVOLIO.Extensions
Imports Newtonsoft.Json.Linq

Namespace tienda_Sql
''' <summary>
''' All members are Shared, so the class holds no per-ticket state; each call passes its data
''' through the JObject argument.
''' </summary>
Friend Class ClassPrintTicket
  ''' <summary>
  ''' Chr(27) is the ESC control character, followed by the literal text "|N".
  ''' </summary>
  Friend Shared EscNew As String = Chr(27) & "|N"


  ''' <summary>
  ''' Returns the ESC/POS GS ! command, whose argument byte encodes character width in the high
  ''' nibble and height in the low nibble; the default 0 selects normal size and, for example,
  ''' &amp;H11 selects double width and height.
  ''' </summary>
  Friend Shared Function NewFontSize(Optional ByVal size As Integer = 0) As String
    Return Chr(29) & "!" & Chr(size)
  End Function

  ''' <summary>
  ''' Product names may hold several variants separated by '*', and firstPart chooses which one to
  ''' keep. For example, "Rice*Arroz" gives "Rice" for index 0 and "Arroz" for index 1.
  ''' </summary>
  Friend Shared Function getNamePart(TProductName As String, firstPart As Integer) As String
    Dim llist = TProductName.Split("*"c)
    ' A name without '*' splits into one element and is returned unchanged, so the index is never
    ' applied to a single-part name.
    If llist.Length > 1 Then
      TProductName = llist(firstPart)
    End If
    Return TProductName
  End Function


  Friend Shared LastOrderID As String = ""

  ''' <summary>
  ''' prntype "auto" and "ED" add customer details and print every detail row; any other value is
  ''' passed on as an [Action] filter with no customer lookup. The rendered text is discarded here,
  ''' so callers only get the preview or print side effect.
  ''' </summary>
  Friend Shared Sub printIt(ByVal prntype As String, Optional ByVal SQL_OrderID As String = "", Optional ByVal InvoiceInfo As String = "")

    ' Clears any earlier preview text, because the renderers append to this label instead of
    ' replacing it.
    UcLog1.Label1.Text = ""


    Dim printtext As String = ""
    Dim something As New JObject
    Dim pt As New PrintTicketJson With {
                .prnOrderID = SQL_OrderID,
                .ShipType = "",
                .PaymentType = "",
                .Remark = "",
                .InvoiceInfo = InvoiceInfo,
                .PrintEnable = Not My.Settings.PRINT_PREVIEW
            }

    Try

      something.Add(New JProperty("prnOrderID", SQL_OrderID))
      something.Add(New JProperty("ShipType", ""))
      something.Add(New JProperty("PaymentType", ""))
      something.Add(New JProperty("Remark", ""))
      something.Add(New JProperty("InvoiceInfo", InvoiceInfo))
      ' PrintEnable is the inverse of the PRINT_PREVIEW setting; the renderers read it to choose
      ' between showing the preview and printing.
      something.Add(New JProperty("PrintEnable", Not My.Settings.PRINT_PREVIEW))

    Catch ex As Exception

    End Try


    ' The configuration must be loaded before the merge. The renderers read many keys from it
    ' without null checks, such as PrintTaxEnable, PrintTitleEnable and every PrintStr* label, so
    ' a missing key makes ToString throw inside printone or printoneED.
    ConfigLocalOld.loadCfg_ConfigLocal()
    ' Merge runs after the order-specific properties are added, so a configuration key with the
    ' same name and a non-null value replaces the value set above.
    something.Merge(ConfigLocalOld.cfgs)


    Select Case prntype

      Case "auto"
        Dim SQL_info As String
        ' TOP 1 limits the reader to at most one row. This matters because JObject.Add throws if
        ' the same property name is added twice.
        SQL_info = "SELECT top 1 CompanyName,Address,City,PostalCode,Phone FROM Customers where CustomerID=(SELECT   CustomerID    FROM Orders where OrderID=@OrderID)"
        Dim Comando As New SqlCommand
        Dim con As New SqlConnection(ConPublic.ConnectionString)
        Try

          con.Open()
          Comando.Connection = con
          Comando.CommandText = SQL_info
          Comando.Parameters.AddWithValue("@OrderID", SQL_OrderID)
          Dim Dr As SqlDataReader
          Dr = Comando.ExecuteReader
          Dim jsonInfo As New JObject
          ' Empty columns are skipped, so the renderers' tests on C_CompanyName and the 处理 calls
          ' treat them the same as absent fields.
          While Dr.Read
            If Dr.Item("CompanyName").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_CompanyName", Dr.Item("CompanyName").ToString))
            End If
            If Dr.Item("Address").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_Address", Dr.Item("Address").ToString))
            End If
            If Dr.Item("City").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_City", Dr.Item("City").ToString))
            End If
            If Dr.Item("PostalCode").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_PostalCode", Dr.Item("PostalCode").ToString))
            End If
            If Dr.Item("Phone").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_Phone", Dr.Item("Phone").ToString))
            End If


          End While
          Dr.Close()
          con.Close()

          ' The customer fields get a "C_" prefix so they cannot collide with the shop's own
          ' CompanyName, Address, etc. coming from the configuration.
          something.Merge(jsonInfo)

        Catch ex As Exception

        Finally
          ' If the lookup fails, the exception is swallowed and rendering still goes ahead, just
          ' without the customer block.
          con.Dispose()
        End Try
        ' An empty prntype makes printone select all detail rows with their plain Quantity.
        printtext = printone("", something)
      ' Same customer lookup as "auto"; only the renderer differs.
      Case "ED"
        Dim SQL_info As String
        SQL_info = "SELECT top 1 CompanyName,Address,City,PostalCode,Phone FROM Customers where CustomerID=(SELECT   CustomerID    FROM Orders where OrderID=@OrderID)"
        Dim Comando As New SqlCommand
        Dim con As New SqlConnection(ConPublic.ConnectionString)
        Try

          con.Open()
          Comando.Connection = con
          Comando.CommandText = SQL_info
          Comando.Parameters.AddWithValue("@OrderID", SQL_OrderID)
          Dim Dr As SqlDataReader
          Dr = Comando.ExecuteReader
          Dim jsonInfo As New JObject
          While Dr.Read
            If Dr.Item("CompanyName").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_CompanyName", Dr.Item("CompanyName").ToString))
            End If
            If Dr.Item("Address").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_Address", Dr.Item("Address").ToString))
            End If
            If Dr.Item("City").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_City", Dr.Item("City").ToString))
            End If
            If Dr.Item("PostalCode").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_PostalCode", Dr.Item("PostalCode").ToString))
            End If
            If Dr.Item("Phone").ToString.Length > 0 Then
              jsonInfo.Add(New JProperty("C_Phone", Dr.Item("Phone").ToString))
            End If


          End While
          Dr.Close()
          con.Close()

          something.Merge(jsonInfo)

        Catch ex As Exception

        Finally
          con.Dispose()
        End Try
        printtext = printoneED("", something)


      Case Else

        ' Here prntype reaches printone, which then filters detail rows by [Action] = prntype and
        ' prints [PrnQty] in place of Quantity.
        printtext = printone(prntype, something)
    End Select

  End Sub

  ''' <summary>
  ''' Runs one scalar command in its own connection. It returns "" when the result is Nothing or
  ''' DBNull, or when anything throws, so callers test for "" and never see a database exception. It
  ''' is also used for the UPDATE in OrderTotal, where the scalar is Nothing and "" comes back.
  ''' </summary>
  Private Shared Function QueryOrderValue(ByVal sql As String, ByVal OrderID As String, Optional ByVal SubTotal As Object = Nothing) As String
    Try
      Using con As New SqlConnection(ConPublic.ConnectionString)
        Using cmd As New SqlCommand(sql, con)
          cmd.Parameters.AddWithValue("@OrderID", OrderID)
          ' @SubTotal is bound only when a value is passed, so read queries that do not reference
          ' it need no extra parameter.
          If SubTotal IsNot Nothing Then
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
          End If
          con.Open()
          Dim result = cmd.ExecuteScalar()
          If result Is Nothing OrElse IsDBNull(result) Then
            Return ""
          End If
          Return result.ToString()
        End Using
      End Using
    Catch ex As Exception
      Return ""
    End Try
  End Function

  ''' <summary>
  ''' Renders a full ticket in four stacked blocks: title, header, item table and totals, then the
  ''' footer. Its result is the assembled text. The return value is only produced after the
  ''' preview-or-print decision at the end.
  ''' </summary>
  Friend Shared Function printone(ByVal prntype As String, ByVal somethins As JObject)


    ' The invoice number is shown only when it is numeric and not "0"; anything else is blanked,
    ' so the receipt label with the order id is used further down.
    Dim tmpFactura As String = QueryOrderValue("SELECT FacturaID  FROM Orders where OrderID=@OrderID", somethins("prnOrderID").ToString)
    If Not IsNumeric(tmpFactura) OrElse tmpFactura = "0" Then
      tmpFactura = ""
    End If


    Dim ClientInfo As String = ""
    ' PrintTaxEnable must exist in the merged configuration and convert with CBool; it controls
    ' both the invoice label choice and the tax breakdown.
    Dim tmpPrintTaxEnable As Boolean = CBool(somethins("PrintTaxEnable").ToString)
    Dim PrintTicketJsonStr As String = ""
    Dim jsonTitle As String = ""
    Dim printerTo = Class_ESC_POS.CFG_PrinterED
    Dim PortPrinter = "9100"
    Dim width = "42"


    printerTo = Class_ESC_POS.CFG_PrinterED
    jsonTitle = "整单"

    ' The printer setting may look like "host:9100:48". The third ':'-separated part overrides the
    ' 42-column default, so that example gives width "48". A setting without a colon, or with
    ' fewer than three parts, keeps 42.
    If printerTo.IndexOf(":") > 0 Then
      Dim Tmpkkk = printerTo.Split(":"c)
      width = If(Tmpkkk.Length > 2 AndAlso Tmpkkk(2) IsNot Nothing, Tmpkkk(2), "42")
    End If

    PrintTicketJsonStr = ""

    '单据头

    Dim POS_PrnTicket_Line_EQ As String = "="
    ' width is a string and is converted implicitly to the pad length. Each separator is therefore
    ' exactly width characters plus CRLF, e.g. 42 '=' characters.
    POS_PrnTicket_Line_EQ = POS_PrnTicket_Line_EQ.PadRight(width, "="c) & vbCrLf
    Dim POS_PrnTicket_Line_menos As String = "-"
    POS_PrnTicket_Line_menos = POS_PrnTicket_Line_menos.PadRight(width, "-"c) & vbCrLf


    Dim PrnTitle As String = ""
    Dim AddTitle As String = Nothing
    Dim DateLine As String = Nothing
    Dim Client As String = Nothing
    Dim U1 As String = Nothing
    Dim U2 As String = Nothing

    '成交金额
    Dim subtotal = OrderTotal(somethins("prnOrderID").ToString)

    ' With a configured CompanyName, the title and shop address come from the configuration
    ' through 处理, which leaves out empty fields together with their prefixes. Without it, head2 is
    ' used as free text.
    If somethins("CompanyName") IsNot Nothing AndAlso somethins("CompanyName").ToString.Length > 0 Then
      PrnTitle = somethins("CompanyName").ToString() & vbCrLf
      处理(PrnTitle, somethins("CompanyName2"), vbCrLf)
      处理(AddTitle, somethins("TaxNumberStr"), "")
      处理(AddTitle, somethins("TaxNumber"), vbCrLf)
      处理(AddTitle, somethins("Address"), "")
      处理(AddTitle, somethins("City"), "", ",")
      处理(AddTitle, somethins("PostalCode"), "", ",")
      处理(AddTitle, somethins("Phone"), "", "Tel: ")
      处理(AddTitle, somethins("wechat"), "", "  微信: ")
    Else

      If somethins("head2") IsNot Nothing Then

        AddTitle = CStr(somethins("head2"))

      ElseIf U1 IsNot Nothing AndAlso U2 Is Nothing Then
        AddTitle = "WeChat: " & U1
      ElseIf U2 IsNot Nothing Then
        AddTitle = "WeChat: " & U2

      End If

    End If


    ' The customer block is added only when printIt found a customer with a non-empty company
    ' name, which never happens on the filtered (other prntype) path.
    If somethins("C_CompanyName") IsNot Nothing AndAlso somethins("C_CompanyName").ToString.Length > 0 Then

      ' A null ShipCustomerID is mapped to '0' in SQL, so "0" means a counter sale. Any other
      ' value, including "" when the query fails, takes the delivery branch, which adds a dashed
      ' separator first.
      Dim kkk0 As String = "SELECT case when ShipCustomerID is null then '0' else ShipCustomerID end  FROM Orders where OrderID=@OrderID"

      kkk0 = QueryOrderValue(kkk0, somethins("prnOrderID").ToString)


      If kkk0 = "0" Then
        AddTitle = AddTitle & vbCrLf & somethins("PrintStrDesk").ToString & somethins("C_CompanyName").ToString & vbCrLf
      Else
        AddTitle = AddTitle & vbCrLf & POS_PrnTicket_Line_menos & somethins("PrintStrDelivery").ToString & somethins("C_CompanyName").ToString & vbCrLf
      End If

      处理(AddTitle, somethins("C_Address"), "")
      处理(AddTitle, somethins("C_City"), "", ",")
      处理(AddTitle, somethins("C_PostalCode"), "", ",")
      处理(AddTitle, somethins("C_Phone"), "", somethins("PrintStrTel").ToString)
      处理(AddTitle, somethins("C_wechat"), "", "  微信: ")
    End If

    ' PrintStrDateFormat is a .NET format string passed to Format, so the date layout is set
    ' entirely by configuration.
    Dim thisdate = Format(Now, somethins("PrintStrDateFormat").ToString).ToString

    If AddTitle Is Nothing Then
      AddTitle = ""
    End If
    ' AddTitle may still be Nothing when no configuration field or customer field applied, so it
    ' is normalized before padding. PadRight only widens short text and never truncates multi-line
    ' content.
    AddTitle = AddTitle.PadRight(width, " "c) & vbCrLf & vbCrLf

    DateLine = somethins("PrintStrDate").ToString & thisdate
    DateLine = DateLine.PadRight(width, " "c) & vbCrLf

    ' A configured "head" always wins. Otherwise the invoice label is used only when tax printing
    ' is on and a valid invoice number survived the check above; in every other case the receipt
    ' label with the order id is used.
    If somethins("head") IsNot Nothing Then
      Client = somethins("head").ToString
    ElseIf tmpPrintTaxEnable AndAlso ClientInfo.Length > 0 Then
      Client = somethins("PrintStrInvoiceWithClientInfo").ToString & tmpFactura
    ElseIf tmpPrintTaxEnable AndAlso tmpFactura.Length > 0 Then
      Client = somethins("PrintStrInvoice").ToString & tmpFactura
    Else
      Client = somethins("PrintStrReceipt").ToString & somethins("prnOrderID").ToString
    End If
    Client = Client.PadRight(width, " "c) & vbCrLf


    Dim line_item_Head = PrnTitle

    ' When titles are disabled, both the company title and the address/customer block are dropped,
    ' but the separator, date and client lines stay.
    If Not CBool(somethins("PrintTitleEnable").ToString) Then
      line_item_Head = ""
      AddTitle = ""
    End If

    Dim line_items As String = POS_PrnTicket_Line_EQ
    line_items = line_items & AddTitle
    line_items = line_items & DateLine
    line_items = line_items & Client

    ' Invoice text passed to printIt is framed by dashed separators directly below the header.
    If somethins("InvoiceInfo").ToString.Length > 0 Then
      line_items = line_items & POS_PrnTicket_Line_menos & somethins("InvoiceInfo").ToString & POS_PrnTicket_Line_menos & vbCrLf
    End If

    Dim line_item_list As String = ""
    Dim tmpSpace As String = " "
    ' The four item columns are 4 (quantity), 5 (price) and 6 (line total) characters plus the
    ' description width, which takes the rest. With width 42 this gives 42 - 15 = 27 for the
    ' description.
    Dim leftLessWith = Convert.ToInt32(width) - 4 - 5 - 6

    ' The heading row uses the same paddings as the data rows, so labels line up with values as
    ' long as none is longer than its column; PadRight never truncates.
    line_item_list = line_item_list & somethins("PrintStrQty").ToString.PadRight(4, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrDescription").ToString.PadRight(leftLessWith, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrPrice").ToString.PadRight(5, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrSubtotal").ToString.PadLeft(6, tmpSpace)
    line_item_list = line_item_list & vbCrLf

    line_item_list = line_item_list & POS_PrnTicket_Line_menos

    Dim addQty As String = ""
    ' A non-empty prntype turns the query text into "[PrnQty] as Quantity", so the rest of the
    ' loop reads the filtered print quantity under the usual column name.
    If prntype <> "" Then
      addQty = " [PrnQty] as "
    End If


    ' Remark is appended to the product name after '#' only when it is non-empty, so "Tea" with
    ' remark "no sugar" prints as "Tea#no sugar".
    Dim tmp_query As String = String.Format("select  UserCode,ProductName 
        + case when Remark is null or Remark='' then '' else + '#' + Remark end 
         as ProductName,Discount, {0}Quantity,
		 UnitPrice  from [Order Details] where OrderID= @OrderID", addQty)
    If prntype <> "" Then
      tmp_query = tmp_query & " and [Action]=@Action"
    End If

    ' Sorting by DATALENGTH first and then by the value keeps numeric-looking codes in natural
    ' order, e.g. "9" before "10", which a plain string sort would reverse.
    tmp_query = tmp_query & " Order by DATALENGTH(UserCode),UserCode"


    Dim CariCount As Integer = 0

    Dim Comando As New SqlCommand
    Dim con As New SqlConnection(ConPublic.ConnectionString)
    Try

      con.Open()
      Comando.Connection = con
      Comando.CommandText = tmp_query
      Comando.Parameters.AddWithValue("@OrderID", somethins("prnOrderID").ToString)
      If prntype <> "" Then
        Comando.Parameters.AddWithValue("@Action", prntype)
      End If
      Dim Dr As SqlDataReader
      Dr = Comando.ExecuteReader

      While Dr.Read
        CariCount = CariCount + 1
        ' The line total applies the per-row percentage discount. For example, UnitPrice 2.50,
        ' Quantity 4 and Discount 10 give 2.5 × 4 × 90 / 100 = 9.00.
        Dim UnitPrice As Double = Convert.ToDouble(Dr.Item("UnitPrice").ToString()) * Convert.ToDouble(Dr.Item("Quantity").ToString()) * (100.0 - Convert.ToDouble(Dr.Item("Discount").ToString())) / 100.0


        ' The quantity is shown with no decimals, so a fractional quantity is rounded for display
        ' while the line total still uses the exact value.
        line_item_list = line_item_list & FormatNumber(Dr.Item("Quantity").ToString, 0).PadRight(4, tmpSpace)


        Dim TProductName = Dr.Item("ProductName").ToString

        ' PrintTicketOnlyFirstPart takes precedence when both flags are true. Either flag may be
        ' absent from the configuration, which counts as false.
        If somethins("PrintTicketOnlyFirstPart") IsNot Nothing AndAlso CBool(somethins("PrintTicketOnlyFirstPart").ToString) Then
          TProductName = getNamePart(TProductName, 0)
        ElseIf somethins("PrintTicketOnlyLastPart") IsNot Nothing AndAlso CBool(somethins("PrintTicketOnlyLastPart").ToString) Then
          TProductName = getNamePart(TProductName, TProductName.Split("*"c).Length - 1)
        End If

        '非英文的情况 按长度截取/清空
        Dim tmp_len As Integer = System.Text.Encoding.Default.GetByteCount(TProductName) ' 取得总长度总字节数
        ' The width check counts bytes in the system default encoding, so on a double-byte code
        ' page each such character uses two of the 27 columns, matching how wide it prints.
        If tmp_len > leftLessWith Then
          ' Only the first leftLessWith bytes are decoded back. A multi-byte character cut at the
          ' boundary may decode as '?', which the next line turns into a space; literal '?'
          ' characters in the name are replaced as well.
          TProductName = New String(System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(TProductName), 0, leftLessWith))
          TProductName = TProductName.ToString.Replace("?", tmpSpace)
        Else
          ' Normal case, e.g. leftLessWith 27 and a 10-byte name: the spacer is padded to 17 so
          ' the column ends at byte 27. A negative pad length would throw, and both attempts catch
          ' that and leave the single space.
          Dim tmpString = " "
          Try
            tmpString = tmpString.PadRight(leftLessWith - tmp_len, tmpSpace)
          Catch exp As Exception
            Try
              tmpString = tmpString.PadRight(leftLessWith - tmp_len, tmpSpace)
            Catch ex As Exception
            End Try
          End Try
          TProductName = TProductName & tmpString
        End If

        line_item_list = line_item_list & TProductName

        ' The unit price gets two decimals and is left-aligned in 5 columns; a longer value pushes
        ' the line total to the right instead of being cut.
        line_item_list = line_item_list & FormatNumber(Dr.Item("UnitPrice").ToString, 2).PadRight(5, tmpSpace)

        line_item_list = line_item_list & FormatNumber(UnitPrice, 2).PadLeft(6, tmpSpace)
        line_item_list = line_item_list & vbCrLf

      End While

      con.Close()
    Catch ex As Exception
      ' Any database error shows a message box, and the ticket is still produced with whatever
      ' rows were read before the failure.
      MsgBox("错误的原因:" & ex.Message)
    Finally
      con.Dispose()
    End Try

    line_item_list = line_item_list & POS_PrnTicket_Line_menos

    Dim finalString = ""
    Dim thisRow = ""

    ' Remark comes from printIt, which always sets it to ""; each non-empty footer text from the
    ' configuration is added on its own line after it.
    thisRow = somethins("Remark").ToString

    If somethins("foot_txt") IsNot Nothing AndAlso somethins("foot_txt").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt").ToString
    End If
    If somethins("foot_txt2") IsNot Nothing AndAlso somethins("foot_txt2").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt2").ToString
    End If
    If somethins("foot_txt3") IsNot Nothing AndAlso somethins("foot_txt3").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt3").ToString
    End If

    ' Orders.Discount is a fixed amount, not a percentage: it is shown on its own line and is
    ' already subtracted in OrderTotal. "" from a failed query becomes 0, and a zero discount
    ' prints no line.
    Dim DiscountStr As String = QueryOrderValue("SELECT case when Discount is null then 0 else Discount end  FROM Orders where OrderID=@OrderID", somethins("prnOrderID").ToString)
    Dim Discount As Double = If(DiscountStr.Length = 0, 0.0, Convert.ToDouble(DiscountStr))

    Dim discountline As String = If(Discount = 0, "", somethins("PrintStrDiscount").ToString & FormatNumber(Discount, 2) & vbCrLf)

    Dim total_line = ""
    total_line = discountline & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf

    PrintTicketJsonStr = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)
    Try

      ' The plain total block is built first, and the tax breakdown replaces it only when enabled.
      ' A missing or non-integer PrintStrTaxRate lands in the Catch, which rebuilds the plain
      ' block, so the ticket is never left without totals.
      If tmpPrintTaxEnable Then

        Dim PrintStrTaxRate As Integer = Convert.ToInt32(somethins("PrintStrTaxRate").ToString)
        Dim taxdivNumb As Integer = 100 + PrintStrTaxRate
        ' The subtotal already includes tax, so tax = subtotal × rate / (100 + rate). With
        ' subtotal 121 and rate 21, tax is 21.00 and the amount excluding tax is 100.00.
        total_line = discountline & somethins("PrintStrTax").ToString & FormatNumber(subtotal * PrintStrTaxRate / taxdivNumb, 2) & vbCrLf
        total_line = total_line & somethins("PrintStrExcludingTax").ToString & FormatNumber(subtotal * 100.0 / taxdivNumb, 2) & vbCrLf
        total_line = total_line & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf
        PrintTicketJsonStr = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)
      End If
    Catch ex As Exception
      total_line = discountline & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf
      PrintTicketJsonStr = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)
    End Try
    Try
      ' With printing disabled, the text is appended to the preview label, which is moved to the
      ' top-left corner and brought to the front, and the method returns before anything reaches
      ' the printer. A missing PrintEnable key throws, the Catch swallows it, and the ticket is
      ' printed.
      If Not CBool(somethins("PrintEnable").ToString) Then
        UcLog1.Label1.Text &= PrintTicketJsonStr & vbCrLf & "打印类型：" & jsonTitle
        UcLog1.Top = 0
        UcLog1.Left = 0


        UcLog1.Visible = True
        UcLog1.BringToFront()

        Return PrintTicketJsonStr
      End If
    Catch ex As Exception

    End Try

    ' The blocks are passed separately instead of as the combined string. The connection target is
    ' the printer setting and the port is the literal "9100", not the PortPrinter variable.
    Class_ESC_POS.Prn_txt(line_item_Head, line_items, line_item_list, total_line, thisRow, printerTo, "9100", True, True, False, False)
    Return PrintTicketJsonStr
  End Function


  ''' <summary>
  ''' Same layout and preview/print flow as printone, with these differences: the invoice number is
  ''' used as returned, without the numeric or "0" check; the Client line does not depend on
  ''' PrintTaxEnable; and the item query reads ProductName without the Remark suffix and always uses
  ''' Quantity.
  ''' </summary>
  Friend Shared Function printoneED(ByVal prntype As String, ByVal somethins As JObject)



    Dim tmpFactura As String = QueryOrderValue("SELECT FacturaID  FROM Orders where OrderID=@OrderID", somethins("prnOrderID").ToString)


    Dim ClientInfo As String = ""
    Dim printtext As String = ""

    Dim jsonTitle As String = ""
    Dim printerTo = Class_ESC_POS.CFG_PrinterED
    Dim PortPrinter = "9100"
    Dim width = "42"


    printerTo = Class_ESC_POS.CFG_PrinterED
    jsonTitle = "整单"

    If printerTo.IndexOf(":") > 0 Then
      Dim Tmpkkk = printerTo.Split(":"c)
      width = If(Tmpkkk.Length > 2 AndAlso Tmpkkk(2) IsNot Nothing, Tmpkkk(2), "42")
    End If


    '单据头
    printtext = ""

    Dim POS_PrnTicket_Line_EQ As String = "="
    POS_PrnTicket_Line_EQ = POS_PrnTicket_Line_EQ.PadRight(width, "="c) & vbCrLf
    Dim POS_PrnTicket_Line_menos As String = "-"
    POS_PrnTicket_Line_menos = POS_PrnTicket_Line_menos.PadRight(width, "-"c) & vbCrLf


    Dim PrnTitle As String = ""
    Dim AddTitle As String = Nothing
    Dim DateLine As String = Nothing
    Dim Client As String = Nothing
    Dim U1 As String = Nothing
    Dim U2 As String = Nothing

    '成交金额
    Dim subtotal = OrderTotal(somethins("prnOrderID").ToString)

    If somethins("CompanyName") IsNot Nothing AndAlso somethins("CompanyName").ToString.Length > 0 Then
      PrnTitle = somethins("CompanyName").ToString() & vbCrLf
      处理(PrnTitle, somethins("CompanyName2"), vbCrLf)
      处理(AddTitle, somethins("TaxNumberStr"), "")
      处理(AddTitle, somethins("TaxNumber"), vbCrLf)
      处理(AddTitle, somethins("Address"), "")
      处理(AddTitle, somethins("City"), "", ",")
      处理(AddTitle, somethins("PostalCode"), "", ",")
      处理(AddTitle, somethins("Phone"), "", "Tel: ")

      处理(AddTitle, somethins("wechat"), "", "  微信: ")
    Else

      If somethins("head2") IsNot Nothing Then

        AddTitle = CStr(somethins("head2"))

      ElseIf U1 IsNot Nothing AndAlso U2 Is Nothing Then
        AddTitle = "WeChat: " & U1
      ElseIf U2 IsNot Nothing Then
        AddTitle = "WeChat: " & U2

      End If

    End If


    If somethins("C_CompanyName") IsNot Nothing AndAlso somethins("C_CompanyName").ToString.Length > 0 Then

      Dim kkk0 As String = "SELECT case when ShipCustomerID is null then '0' else ShipCustomerID end  FROM Orders where OrderID=@OrderID"

      kkk0 = QueryOrderValue(kkk0, somethins("prnOrderID").ToString)


      If kkk0 = "0" Then
        AddTitle = AddTitle & vbCrLf & somethins("PrintStrDesk").ToString & somethins("C_CompanyName").ToString & vbCrLf
      Else
        AddTitle = AddTitle & vbCrLf & POS_PrnTicket_Line_menos & somethins("PrintStrDelivery").ToString & somethins("C_CompanyName").ToString & vbCrLf
      End If


      处理(AddTitle, somethins("C_Address"), "")
      处理(AddTitle, somethins("C_City"), "", ",")
      处理(AddTitle, somethins("C_PostalCode"), "", ",")
      处理(AddTitle, somethins("C_Phone"), "", somethins("PrintStrTel").ToString)
      处理(AddTitle, somethins("C_wechat"), "", "  微信: ")

    End If

    Dim thisdate = Format(Now, somethins("PrintStrDateFormat").ToString).ToString

    If AddTitle Is Nothing Then
      AddTitle = ""
    End If
    AddTitle = AddTitle.PadRight(width, " "c) & vbCrLf & vbCrLf


    DateLine = somethins("PrintStrDate").ToString & thisdate
    DateLine = DateLine.PadRight(width, " "c) & vbCrLf


    ' Any non-empty FacturaID selects the invoice label here, including "0", because this method
    ' skips the check that printone applies.
    If somethins("head") IsNot Nothing Then
      Client = somethins("head").ToString
    ElseIf ClientInfo.Length > 0 Then
      Client = somethins("PrintStrInvoiceWithClientInfo").ToString & tmpFactura
    ElseIf tmpFactura.Length > 0 Then
      Client = somethins("PrintStrInvoice").ToString & tmpFactura
    Else
      Client = somethins("PrintStrReceipt").ToString & somethins("prnOrderID").ToString
    End If
    Client = Client.PadRight(width, " "c) & vbCrLf


    Dim line_item_Head = PrnTitle

    If Not CBool(somethins("PrintTitleEnable").ToString) Then
      line_item_Head = ""
      AddTitle = ""
    End If

    Dim line_items As String = POS_PrnTicket_Line_EQ
    line_items = line_items & AddTitle
    line_items = line_items & DateLine
    line_items = line_items & Client

    If somethins("InvoiceInfo").ToString.Length > 0 Then
      line_items = line_items & POS_PrnTicket_Line_menos & somethins("InvoiceInfo").ToString & POS_PrnTicket_Line_menos & vbCrLf
    End If

    Dim line_item_list As String = ""
    Dim tmpSpace As String = " "
    Dim leftLessWith = Convert.ToInt32(width) - 4 - 5 - 6

    line_item_list = line_item_list & somethins("PrintStrQty").ToString.PadRight(4, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrDescription").ToString.PadRight(leftLessWith, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrPrice").ToString.PadRight(5, tmpSpace)
    line_item_list = line_item_list & somethins("PrintStrSubtotal").ToString.PadLeft(6, tmpSpace)
    line_item_list = line_item_list & vbCrLf

    line_item_list = line_item_list & POS_PrnTicket_Line_menos

    Dim addQty As String = ""
    If prntype <> "" Then
      addQty = " [PrnQty] as "
    End If

    ' The column list is fixed, so addQty has no effect here. The ORDER BY still sorts on UserCode
    ' even though that column is not selected, which SQL Server allows for a plain SELECT.
    Dim tmp_query As String = "SELECT   ProductName, Quantity, UnitPrice, PriceBase, EDiscount, EC, Discount
FROM      [Order Details]
WHERE   (OrderID = @OrderID)"
    If prntype <> "" Then
      tmp_query = tmp_query & " and [Action]=@Action"
    End If

    tmp_query = tmp_query & " Order by DATALENGTH(UserCode),UserCode"


    Dim CariCount As Integer = 0

    Dim Comando As New SqlCommand
    Dim con As New SqlConnection(ConPublic.ConnectionString)
    Try

      con.Open()
      Comando.Connection = con
      Comando.CommandText = tmp_query
      Comando.Parameters.AddWithValue("@OrderID", somethins("prnOrderID").ToString)
      If prntype <> "" Then
        Comando.Parameters.AddWithValue("@Action", prntype)
      End If
      Dim Dr As SqlDataReader
      Dr = Comando.ExecuteReader

      While Dr.Read
        CariCount = CariCount + 1
        ' Same formula as printone, e.g. 2.50 × 4 × (100 - 10) / 100 = 9.00; PriceBase, EDiscount
        ' and EC are read but do not enter the line total.
        Dim LineTotal As Double = Convert.ToDouble(Dr.Item("UnitPrice").ToString()) * Convert.ToDouble(Dr.Item("Quantity").ToString()) * (100.0 - Convert.ToDouble(Dr.Item("Discount").ToString())) / 100.0

        line_item_list = line_item_list & FormatNumber(Dr.Item("Quantity").ToString, 0).PadRight(4, tmpSpace)

        Dim TProductName = Dr.Item("ProductName").ToString

        If somethins("PrintTicketOnlyFirstPart") IsNot Nothing AndAlso CBool(somethins("PrintTicketOnlyFirstPart").ToString) Then
          TProductName = getNamePart(TProductName, 0)
        ElseIf somethins("PrintTicketOnlyLastPart") IsNot Nothing AndAlso CBool(somethins("PrintTicketOnlyLastPart").ToString) Then
          TProductName = getNamePart(TProductName, TProductName.Split("*"c).Length - 1)
        End If

        '非英文的情况 按长度截取/清空
        Dim tmp_len As Integer = System.Text.Encoding.Default.GetByteCount(TProductName) ' 取得总长度总字节数
        If tmp_len > leftLessWith Then
          TProductName = New String(System.Text.Encoding.Default.GetChars(System.Text.Encoding.Default.GetBytes(TProductName), 0, leftLessWith))
          TProductName = TProductName.ToString.Replace("?", tmpSpace)
        Else
          Dim tmpString = " "
          Try
            tmpString = tmpString.PadRight(leftLessWith - tmp_len, tmpSpace)
          Catch exp As Exception
            Try
              tmpString = tmpString.PadRight(leftLessWith - tmp_len, tmpSpace)
            Catch ex As Exception
            End Try
          End Try
          TProductName = TProductName & tmpString
        End If

        line_item_list = line_item_list & TProductName


        line_item_list = line_item_list & FormatNumber(Dr.Item("UnitPrice").ToString, 2).PadRight(5, tmpSpace)

        line_item_list = line_item_list & FormatNumber(LineTotal, 2).PadLeft(6, tmpSpace)
        line_item_list = line_item_list & vbCrLf

      End While

      con.Close()
    Catch ex As Exception
      MsgBox("错误的原因:" & ex.Message)
    Finally
      con.Dispose()
    End Try

    line_item_list = line_item_list & POS_PrnTicket_Line_menos

    Dim finalString = ""
    Dim thisRow = ""

    thisRow = somethins("Remark").ToString

    If somethins("foot_txt") IsNot Nothing AndAlso somethins("foot_txt").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt").ToString
    End If
    If somethins("foot_txt2") IsNot Nothing AndAlso somethins("foot_txt2").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt2").ToString
    End If
    If somethins("foot_txt3") IsNot Nothing AndAlso somethins("foot_txt3").ToString.Length > 0 Then
      thisRow = thisRow & vbCrLf & somethins("foot_txt3").ToString
    End If


    Dim DiscountStr As String = QueryOrderValue("SELECT case when Discount is null then 0 else Discount end  FROM Orders where OrderID=@OrderID", somethins("prnOrderID").ToString)
    Dim Discount As Double = If(DiscountStr.Length = 0, 0.0, Convert.ToDouble(DiscountStr))

    Dim discountline As String = If(Discount = 0, "", somethins("PrintStrDiscount").ToString & FormatNumber(Discount, 2) & vbCrLf)

    Dim total_line = ""
    total_line = discountline & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf

    printtext = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)

    Try

      ' The tax breakdown is added either when PrintTaxEnable is true or when the order has any
      ' invoice number, so invoiced orders always show tax here. Or evaluates both sides, so
      ' PrintTaxEnable must exist and convert even when an invoice number is present.
      If CBool(somethins("PrintTaxEnable").ToString) Or tmpFactura.Length > 0 Then

        Dim PrintStrTaxRate As Integer = Convert.ToInt32(somethins("PrintStrTaxRate").ToString)
        Dim taxdivNumb As Integer = 100 + PrintStrTaxRate
        total_line = discountline & somethins("PrintStrTax").ToString & FormatNumber(subtotal * PrintStrTaxRate / taxdivNumb, 2) & vbCrLf
        total_line = total_line & somethins("PrintStrExcludingTax").ToString & FormatNumber(subtotal * 100.0 / taxdivNumb, 2) & vbCrLf
        total_line = total_line & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf

        printtext = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)
      End If

    Catch ex As Exception

      total_line = discountline & somethins("PrintStrTotal").ToString & FormatNumber(subtotal, 2) & vbCrLf

      printtext = String.Format("{0}{1}{2}{3}{4}", line_item_Head, line_items, line_item_list, total_line & vbCrLf, thisRow)
    End Try

    Try
      ' Preview and print work as in printone: preview mode returns before Prn_txt, and a failure
      ' while reading PrintEnable falls through to printing.
      If Not CBool(somethins("PrintEnable").ToString) Then
        UcLog1.Label1.Text &= printtext & vbCrLf & "打印类型：" & jsonTitle
        UcLog1.Top = 0
        UcLog1.Left = 0


        UcLog1.Visible = True
        UcLog1.BringToFront()

        Return printtext
      End If
    Catch ex As Exception

    End Try
    Class_ESC_POS.Prn_txt(line_item_Head, line_items, line_item_list, total_line, thisRow, printerTo, "9100", True, True, False, False)

    Return printtext

  End Function


  ''' <summary>
  ''' Appends 前缀 &amp; row &amp; cr to lines only when row is non-null and non-empty, so optional
  ''' fields vanish together with their labels and separators. lines is ByRef and may start as
  ''' Nothing, which VB concatenation treats as an empty string.
  ''' </summary>
  Friend Shared Sub 处理(ByRef lines As String, row As Object, Optional ByVal cr As String = "", Optional 前缀 As String = "")
    If row IsNot Nothing AndAlso row.ToString.Length > 0 Then
      lines &= 前缀 & row & cr
    End If
  End Sub

  ''' <summary>
  ''' Computes the order total net of both discounts and always writes it back to Orders.SubTotal.
  ''' Both printone and printoneED call it, so rendering a ticket updates the stored subtotal.
  ''' </summary>
  Friend Shared Function OrderTotal(ByVal OrderID As String) As Double
    Dim TOTAL As Double
    Try

      ' Each row contributes (100 - discount%) / 100 × Quantity × UnitPrice, and the order-level
      ' amount discount is subtracted once. GROUP BY Orders.Discount yields a single group for one
      ' OrderID. An order with no detail rows returns no row, which QueryOrderValue reports as "".
      Dim TOTAL_STRING = QueryOrderValue("SELECT   SUM((100.00 - [Order Details].Discount) / 100 * [Order Details].Quantity * [Order Details].UnitPrice) - (case when Orders.Discount is null then 0 else Orders.Discount end)           
FROM      [Order Details] INNER JOIN
                Orders ON [Order Details].OrderID = Orders.OrderID
WHERE   ([Order Details].OrderID = @OrderID)
GROUP BY Orders.Discount", OrderID)

      ' "" becomes 0, so an order without detail rows has a total of 0. If the conversion throws,
      ' TOTAL keeps its default of 0.
      If TOTAL_STRING.Length = 0 Then
        TOTAL = 0.0
      Else
        TOTAL = Convert.ToDouble(TOTAL_STRING)
      End If

    Catch ex As Exception
    End Try

    ' The UPDATE runs even when TOTAL is 0, so Orders.SubTotal always matches what the ticket
    ' prints; its result from QueryOrderValue is ignored.
    QueryOrderValue(" update Orders set SubTotal= @SubTotal where OrderID=@OrderID", OrderID, TOTAL)
    Return TOTAL
  End Function

  ''' <summary>
  ''' Builds a ticket header from My.Settings only, without any order data: shop name, tax id,
  ''' address, phone and fax, a separator, the date, and the machine name.
  ''' </summary>
  Friend Shared Function IMP_Ticket_head() As String
    Dim PrnOneLineWords As Integer = My.Settings.PrnOneLineWords
    Dim head As String = ""
    Dim POS_PrnTicket_Line_menos As String = ""

    POS_PrnTicket_Line_menos = POS_PrnTicket_Line_menos.PadRight(PrnOneLineWords + 19, "-"c)
    POS_PrnTicket_Line_menos = "----------------------------------------------------------"

    Dim POS_PrnTicket_Line_EQ As String = ""
    POS_PrnTicket_Line_EQ = POS_PrnTicket_Line_EQ.PadRight(PrnOneLineWords - 5, "="c)
    POS_PrnTicket_Line_EQ = "================================="


    ' A non-zero ChnTicketCusSpace selects a shorter dashed line; the '=' line stays the same
    ' length.
    If My.Settings.ChnTicketCusSpace <> 0 Then
      POS_PrnTicket_Line_menos = "-----------------------------------"
      POS_PrnTicket_Line_EQ = "================================="
    End If

    '店铺名称

    Dim Ticket_CompanyName As String = My.Settings.CompanyName
    Dim Ticket_CompanyName2 As String = My.Settings.CompanyName2
    Dim Ticket_CIf As String = My.Settings.CIF_text & " " & My.Settings.TaxNo
    Dim Ticket_Adress As String = My.Settings.Adress
    Dim Ticket_City As String = My.Settings.City
    Dim Ticket_Region As String = My.Settings.Region
    Dim Ticket_PostalCode As String = My.Settings.PostalCode
    Dim Ticket_Phone As String = My.Settings.Phone
    Dim Ticket_Fax As String = My.Settings.Fax
    Dim Ticket_date As Date = Now


    Dim TicketEndPosDateStr As String = ""
    Dim Postime As String = ""
    Try
      ' DateFormat 2 uses the full date/short time pattern "f", 1 uses the general short pattern
      ' "g", and 0 uses day/month/year. Any other value leaves the date text empty.
      Select Case My.Settings.DateFormat
        Case 2
          TicketEndPosDateStr = Format(Ticket_date, "f")
        Case 1
          TicketEndPosDateStr = Format(Ticket_date, "g")
        Case 0
          If My.Settings.OrderSaveTime Then
            ' The hour is not zero-padded but minutes are, so 9:05 prints as "9:05".
            TicketEndPosDateStr = Format(Ticket_date, "d/M/yyyy") & "  " & Ticket_date.Hour & ":" & Ticket_date.Minute.ToString.PadLeft(2, "0"c)
            ' In a .NET custom format, "/" is replaced by the culture's date separator; this maps
            ' a '-' separator back to '/' so the date always reads d/M/yyyy.
            TicketEndPosDateStr = TicketEndPosDateStr.Replace("-", "/")
          Else
            TicketEndPosDateStr = Format(Ticket_date, "d/M/yyyy")
            TicketEndPosDateStr = TicketEndPosDateStr.Replace("-", "/")
          End If
      End Select
    Catch ex As Exception
    End Try

    Try
      head = Ticket_CompanyName & vbCrLf
      ' The optional second company name is preceded by an extra blank line and is skipped when
      ' empty.
      If Ticket_CompanyName2 <> "" Then
        head = head & vbCrLf & Ticket_CompanyName2 & vbCrLf
      End If
      head = head & Ticket_CIf & vbCrLf
      head = head & Ticket_Adress & "," & Ticket_City & vbCrLf
      head = head & Ticket_PostalCode & " " & Ticket_Region & vbCrLf
      Try
        ' A Nothing phone or fax setting makes Length throw; the inner Try blocks swallow that so
        ' the header continues without the field.
        If (Ticket_Phone.Length <> 0) Then
          head = head & "Tel. " & Ticket_Phone
        End If
      Catch ex As Exception
      End Try
      Try
        If (Ticket_Fax.Length <> 0) Then
          head = head & "  Fax. " & Ticket_Fax
        End If
      Catch ex As Exception
      End Try
      head = head & vbCrLf
      head = head & POS_PrnTicket_Line_EQ & vbCrLf
      head = head & "Fecha.: " & TicketEndPosDateStr
      head = head & vbCrLf
    Catch ex As Exception
      MsgBox("POS Ticket Head", MsgBoxStyle.Critical, "Venta")
    End Try

    ' The machine name is appended outside the main Try, so it is always present even when
    ' building the rest of the header failed.
    head = head & "Imp.: " & Environment.MachineName & vbCrLf

    Return head
  End Function

End Class
End Namespace
