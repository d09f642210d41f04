' Shows an order as an A4 delivery note or invoice in a local report viewer and prints it as page
' images. On load the dataset tables are filled for the order in OrderID, or for one asked for
' when it is 0. Fillreport then turns settings and the bound boxes into report parameters, picks
' the .rdlc file and either previews or prints at once. Printing renders the report into EMF
' streams collected in m_streams through CreateStream, and PrintPage draws them in order by
' m_currentPageIndex, which must be 0 before each Print. ButtonPrint repeats render and print once
' per configured copy, then closes the form.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Text
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Namespace tienda_Sql
Public Class FormOrdersA4
    Dim parameters(10) As String
    ''' <summary>
    ''' One open stream per rendered page, in page order, filled by CreateStream during Export and
    ''' read by PrintPage.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Index of the next page PrintPage draws from m_streams; it has to be reset to 0 before each
    ''' Print call.
    ''' </summary>
    Friend m_currentPageIndex As Integer
    ''' <summary>
    ''' Set by the caller before the form loads; 0 makes Load ask for an order number. ButtonPrint
    ''' sets it back to 0 before closing.
    ''' </summary>
    Public OrderID As Integer = 0
    Dim delfilename As String
    Private Sub FormOrdersA4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Mono's validation of the children refuses the close while a box bound to an amount of the
        ' order that is NULL (SubTotal) shows no text (as FormOrders): 关闭, Esc and 打印's close did nothing.
        e.Cancel = False

    End Sub

    ''' <summary>
    ''' Runs on key down despite its name: F11 goes through the print button (print and close),
    ''' Escape closes without printing.
    ''' </summary>
    Private Sub FormOrdersFactura_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.F11 Then
            ButtonPrint.PerformClick()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FormOrdersA4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono lays the id box out as wide as its text, 1 px while empty (an id typed was not seen, and Home or End in it
        ' hung the program): its text box keeps the designer's width.
        OrderIDToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        ' The adapters fill tables with only some of their columns or rows, and with constraints
        ' on such fills could raise constraint exceptions.
        Me.jalvitiaDataSet.EnforceConstraints = False
        ' A failure to set the view mode is ignored so that the data still loads.
        Try
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.ZoomMode = ZoomMode.FullPage
        Catch ex As Exception

        End Try

        Try

            If OrderID <> 0 Then
                ' Customers is filled with whatever id CustomerIDTextBox shows at that moment, so
                ' it depends on the fills before it.
                Me.DataTableA4TableAdapter.FillByOrderID(Me.jalvitiaDataSet.DataTableA4, OrderID)
                'Fill Customer Info
                Me.CustomersTableAdapter.FillByCustomerID(Me.jalvitiaDataSet.Customers, CustomerIDTextBox.Text)

                Me.OrdersTableAdapter.FillByOrderID(Me.jalvitiaDataSet.Orders, OrderID)
            Else
                ' The typed text converts to Integer implicitly; empty input or Cancel or
                ' non-numeric text throws, and the catch below puts the message in the title,
                ' leaving the report unfilled.
                OrderID = InputBox(">>")
                Me.DataTableA4TableAdapter.FillByOrderID(Me.jalvitiaDataSet.DataTableA4, OrderID)
                Me.OrdersTableAdapter.FillByOrderID(Me.jalvitiaDataSet.Orders, OrderID)
                'Fill Customer Info
                Me.CustomersTableAdapter.FillByCustomerID(Me.jalvitiaDataSet.Customers, CustomerIDTextBox.Text)
                ' After the lookups by id, every order is loaded into Orders.
                Me.OrdersTableAdapter.Fill(Me.jalvitiaDataSet.Orders)

            End If

            ' Fillreport replaces the title again with the preview text and report path once it
            ' sets a path.
            Me.Text = Me.Text & "  流水号 " & OrderIDTextBox.Text
            Fillreport()

        Catch ex As Exception
            ' Any failure while filling shows only in the title bar; no report is rendered.
            Me.Text = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Builds all parameters from the settings and the current text of the bound boxes. It then
    ''' chooses the report by whether an invoice number exists and by the layout settings, refreshes
    ''' the viewer, and previews or prints. Every error is swallowed, so a failed call leaves the
    ''' previous report state.
    ''' </summary>
    Private Sub Fillreport()
        Try
            Dim CompanyName As String = My.Settings.CompanyName
            Dim CompanyName2 As String = My.Settings.CompanyName2
            Dim TaxNo As String = My.Settings.CIF_text + " " + My.Settings.TaxNo
            Dim Adress As String = My.Settings.Adress
            Dim City As String = My.Settings.City
            Dim CompanyStates As String = My.Settings.Region
            Dim CompanyPostalCode As String = My.Settings.PostalCode
            Dim CompanyTLF As String = My.Settings.Phone
            Dim CompanyFax As String = My.Settings.Fax
            Dim CompanyFoot_text As String = My.Settings.foot_txt
            Dim CompanyFoot_text2 As String = My.Settings.foot_txt2
            Dim CompanyFoot_text3 As String = My.Settings.foot_txt3
            ' Default text of the picker's value, kept when DateFormat is none of 0, 1 or 2, or
            ' when formatting fails.
            Dim dateStr As String = CType(RequiredDateDateTimePicker.Value, String)
            Dim dateVar As Date = RequiredDateDateTimePicker.Value
            Try
                ' 0 gives day and month without leading zeros and a 24-hour time, with the
                ' culture's date separator; 1 is the short date with short time; 2 is the long
                ' date with short time.
                Select Case My.Settings.DateFormat
                    Case 0
                        dateStr = Format(dateVar, "d/M/yyyy H:mm")

                    Case 1
                        dateStr = Format(dateVar, "g")
                    Case 2
                        dateStr = Format(dateVar, "f")
                End Select
            Catch ex As Exception
                dateStr = CType(RequiredDateDateTimePicker.Value, String)
            End Try

            Dim ReportParameter0 As New ReportParameter("Name1", CompanyName)
            Dim ReportParameter0_2 As New ReportParameter("Name2", CompanyName2)
            Dim ReportParameter1 As New ReportParameter("Adress", Adress)
            ' Postal code, city and region are joined with two spaces each into one line; the
            ' customer lines below use the same approach with wider gaps.
            Dim ReportParameter2 As New ReportParameter("Postcode", CompanyPostalCode + "  " + City + "  " + CompanyStates)
            Dim ReportParameter3 As New ReportParameter("Tax_NO", TaxNo)
            Dim ReportParameter4 As New ReportParameter("Tlf", "Tlf:" + CompanyTLF)
            Dim ReportParameter5 As New ReportParameter("fax", "Fax:" + CompanyFax)
            Dim ReportParameter6 As New ReportParameter("AlbaranID", AlbaranIDTextBox.Text)
            Dim ReportParameter7 As New ReportParameter("FacturaID", FacturaIDTextBox.Text)
            Dim ReportParameter8 As New ReportParameter("Fecha", dateStr)
            Dim ReportParameter9 As New ReportParameter("ClientID", CustomerIDTextBox.Text)
            Dim ReportParameter10 As New ReportParameter("PedidoID", OrderIDTextBox.Text)
            Dim ReportParameter11 As New ReportParameter("CustomerTlf", PhoneTextBox.Text)
            Dim ReportParameter12 As New ReportParameter("Vendedor", EmployeTextBox.Text)
            Dim ReportParameter13 As New ReportParameter("CustomerCompanyName", CompanyNameTextBox.Text)
            Dim ReportParameter14 As New ReportParameter("CustomerAdress", AddressTextBox.Text + "  " + AddressNumberTextBox.Text)
            Dim ReportParameter15 As New ReportParameter("CustomerCitys", PostalCodeTextBox.Text + "   " + CityTextBox.Text + "    " + RegionTextBox.Text)
            Dim ReportParameter16 As New ReportParameter("Total", SubTotalTextBox.Text)
            Dim ReportParameter17 As New ReportParameter("PayMode", PayModeTextBox.Text)
            Dim ReportParameter18 As New ReportParameter("CTaxNo", TaxNumberTextBox.Text)
            Dim ReportParameter19 As New ReportParameter("BaseTotal", TextBoxBase.Text)
            Dim ReportParameter20 As New ReportParameter("TaxTotal", TextBoxTax.Text)
            Dim ReportParameter21 As New ReportParameter("AttchTax", TextBoxAttachTax.Text)

            Try

                ' An empty discount is written as 0 so the report gets a number rather than an
                ' empty string; setting Text also raises TextChanged.
                If DiscountTextBox.Text = "" Then DiscountTextBox.Text = 0
            Catch ex As Exception
                DiscountTextBox.Text = 0

            End Try
            Dim ReportParameter22 As New ReportParameter("Dto", DiscountTextBox.Text)

            Try
                If DtoTotalTextBox.Text = "" Then DtoTotalTextBox.Text = 0
            Catch ex As Exception
                DiscountTextBox.Text = 0

            End Try
            Dim ReportParameter23 As New ReportParameter("DtoTotal", DtoTotalTextBox.Text)

            Try
                ' An invoice number that parses as zero is cleared so the next test treats it as a
                ' delivery note. Text that does not parse as a number throws and is left
                ' unchanged.
                If CType(FacturaIDTextBox.Text, Double) = 0 Then FacturaIDTextBox.Text = Nothing
            Catch ex As Exception

            End Try
            Try
                ' In VB an empty string equals Nothing, so an empty or cleared invoice number
                ' chooses a delivery note report and any other text chooses an invoice.
                If FacturaIDTextBox.Text = Nothing Then
                    ' An empty layout setting and the value 缺省 both go to the plain choice below,
                    ' which depends only on DoubleUnits.
                    If My.Settings.A4AlbaranFormat <> "" And My.Settings.A4AlbaranFormat <> "缺省" Then
                        Dim model As String = My.Settings.A4AlbaranFormat
                        ' Either of the two named layouts loads ReportAlbaran2Unis.rdlc; any other
                        ' value falls back to the DoubleUnits choice.
                        Select Case model
                            Case "2个单位"
                                Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaran2Unis.rdlc"
                                Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                            ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                            ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                            ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                            ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                            Case "3个单位"
                                Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaran2Unis.rdlc"
                                Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                            ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                            ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                            ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                            ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                            ' Every delivery note report gets the same 22 parameters; the invoice
                            ' one with DoubleUnits also gets base, tax and attached tax.
                            Case Else
                                If My.Settings.DoubleUnits = True Then
                                    Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaranJS.rdlc"
                                    Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                            ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                            ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                            ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                            ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                                Else
                                    Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaran.rdlc"
                                    Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath
                                    Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                            ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                            ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                            ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                            ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                                End If

                        End Select

                    Else

                        If My.Settings.DoubleUnits = True Then
                            Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaranJS.rdlc"
                            Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                    ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                    ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                    ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                    ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                        Else
                            Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaran.rdlc"
                            Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath
                            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                    ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                    ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                    ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                    ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                        End If
                    End If
                Else
                    ' A filled invoice number leads here: DoubleUnits picks the JS invoice layout
                    ' with the three tax totals, otherwise the plain invoice with the same 22
                    ' parameters as the notes.
                    If My.Settings.DoubleUnits = True Then
                        Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportFacturaJS.rdlc"
                        Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23,
                ReportParameter19, ReportParameter20, ReportParameter21})
                    Else
                        Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportFactura.rdlc"
                        Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath

                        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})
                    End If

                End If
            Catch ex As Exception

                ' Any error in choosing or setting parameters, such as a file that is missing or a
                ' parameter the report does not define, falls back to the plain delivery note. The
                ' message is appended to the title; if this also fails, the outer catch skips the
                ' refresh and printing.
                Me.ReportViewer1.LocalReport.ReportPath = AppPath + "\Order\ReportA4\ReportAlbaran.rdlc"
                Me.Text = "打印预览" + Me.ReportViewer1.LocalReport.ReportPath + ex.Message
                Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {ReportParameter0,
                ReportParameter0_2, ReportParameter3, ReportParameter1, ReportParameter2, ReportParameter4,
                ReportParameter5, ReportParameter6, ReportParameter7, ReportParameter10, ReportParameter8,
                ReportParameter9, ReportParameter11, ReportParameter12, ReportParameter13, ReportParameter14,
                ReportParameter15, ReportParameter16, ReportParameter17, ReportParameter18, ReportParameter22, ReportParameter23})

            End Try

            ' The viewer's preview redraws with the new path and parameters; Export renders the
            ' LocalReport separately at print time.
            Me.ReportViewer1.RefreshReport()
            ' With preview off the form prints straight away, and ButtonPrint then closes it
            ' before the user sees the preview.
            If My.Settings.PRINT_PREVIEW Then
                Me.WindowState = FormWindowState.Maximized
            Else
                ButtonPrint.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the detail table is reloaded for the id typed in the toolbar; Orders and Customers are
    ''' not refilled, so the header parameters come from whatever rows the boxes show already.
    ''' </summary>
    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            Me.DataTableA4TableAdapter.FillByOrderID(Me.jalvitiaDataSet.DataTableA4, OrderIDToolStripTextBox.Text)
            Fillreport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ' Routine to provide to the report renderer, in order to
    ' save an image for each page of the report.
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

        ' The path is relative to the current directory, so the temp folder must exist there.
        ' FileMode.Create overwrites any existing file, and the ticks keep repeated copies from
        ' sharing a name. The date's digits are joined, as the print program's: its culture's
        ' separators (a slash) would name folders that do not exist.
        Dim stream As Stream = New FileStream("temp\" & name & "-" & OrderIDTextBox.Text & "-" & Today.Year & Today.Month & Today.Day & "-" & Microsoft.VisualBasic.Now.Ticks & "." + fileNameExtension, FileMode.Create)
        ' Kept open and in render order so PrintPage can take page n from position n.
        m_streams.Add(stream)
        Return stream
    End Function
    ' Export the given report as an EMF (Enhanced Metafile) file.
    Friend Sub Export(ByVal ReportViewer As Microsoft.Reporting.WinForms.ReportViewer)
        ' EMF page images sized and with margins in centimetres from the settings; the margins are
        ' drawn into each image, so PrintPage fills the whole page with it.
        Dim deviceInfo As String = "<DeviceInfo>" & "  <OutputFormat>EMF</OutputFormat>" & "  <PageWidth>" & My.Settings.PageWidth & "cm</PageWidth>" & "  <PageHeight>" & My.Settings.PageHeight & "cm</PageHeight>" & "  <MarginTop>" & My.Settings.MarginTop & "cm</MarginTop>" & "  <MarginLeft>" & My.Settings.MarginLeft & "cm</MarginLeft>" & "  <MarginRight>" & My.Settings.MarginRight & "cm</MarginRight>" & "  <MarginBottom>" & My.Settings.MarginBottom & "cm</MarginBottom>" & "</DeviceInfo>"
        Dim warnings() As Warning = Nothing

        m_streams = New List(Of Stream)()

        ' Numbers from the settings are written with the current culture, so a comma decimal
        ' separator such as 29,7cm becomes 29.7cm, the form the renderer reads.
        Dim newdeviceinfo As String = deviceinfo.Replace(",", ".")
        m_streams = New List(Of Stream)()
        ' The image renderer calls CreateStream once for each page, which adds a stream to
        ' m_streams and writes a file in temp.
        ReportViewer.LocalReport.Render("Image", newdeviceinfo, AddressOf CreateStream, warnings)
        For Each stream As Stream In m_streams
            ' Each stream is rewound after being written so that the Metafile in PrintPage reads
            ' the image from its start.
            stream.Position = 0
        Next
    End Sub

    ' Handler for PrintPageEvents
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Loads the current page's EMF from its stream and scales it onto the full physical page.
        Dim pageImage As New Metafile(m_streams(m_currentPageIndex))
        ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        m_currentPageIndex += 1
        ' With three streams the index goes 0, 1, 2 and then 3; since 3 is not less than 3,
        ' printing stops after the third page.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    ''' <summary>
    ''' Sends the streams from the last Export to the printer named in PrinterCookName, one
    ''' PrintPage call per page.
    ''' </summary>
    Friend Sub Print()
        Dim printerName As String = My.Settings.PrinterCookName
        ' Nothing is printed when there are no rendered page streams.
        If m_streams Is Nothing Or m_streams.Count = 0 Then
            Return
        End If
        Dim printDoc As New PrintDocument()
        printDoc.PrinterSettings.PrinterName = printerName
        ' An unknown printer name is only reported on the console, and the user sees nothing.
        If Not printDoc.PrinterSettings.IsValid Then
            Dim msg As String = String.Format("Can't find printer ""{0}"".", printerName)
            Console.WriteLine(msg)
            Return
        End If
        ' Each call makes a new PrintDocument, so the handler is attached just once to each
        ' document.
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        printDoc.Print()

    End Sub
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click



        Try
            If FacturaIDTextBox.Text = Nothing Then
                Dim I As Integer
                ' AlbaranP copies for a delivery note, FacturaP for an invoice. Each copy renders
                ' again, writing new temp files, because Export replaces m_streams. A value of 0
                ' prints nothing; text that is not a number throws, and the catch below ignores
                ' it.
                For I = 1 To System.Convert.ToInt32(My.Settings.AlbaranP)
                    Export(Me.ReportViewer1)
                    '' remember to reset the page index
                    m_currentPageIndex = 0
                    ' Without the reset, the second copy would start at the last copy's page count
                    ' and index past the new list.
                    Print()
                Next
            Else
                Dim I As Integer

                For I = 1 To System.Convert.ToInt32(My.Settings.FacturaP)
                    Export(Me.ReportViewer1)
                    ''remember to reset the page index
                    m_currentPageIndex = 0
                    Print()
                Next

            End If

        Catch ex As Exception

        End Try
        Try
            ' Errors in printing are ignored so that focus still goes back to FormOrders and the
            ' form still closes.
            FormOrders.Focus()
        Catch ex As Exception

        End Try
        ' Clears the id so the next load of this form asks for an order number again, unless a
        ' caller sets it first.
        OrderID = 0
        Me.Close()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()

    End Sub

    Private Sub ReportViewer1_RenderingComplete(ByVal sender As Object, ByVal e As Microsoft.Reporting.WinForms.RenderingCompleteEventArgs) Handles ReportViewer1.RenderingComplete

    End Sub

    Private Sub ButtonPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPageSetup.Click
        ' Opens the page setup form modally, and this form waits until it closes.
        FormPageSetup.ShowDialog()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ReportViewer1.Top = Panel1.Top + Panel1.Height
        ReportViewer1.Height = Panel1.Height - Panel1.Height
        ComboBox1.Visible = True
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' The combo's text is the order id; text that is not a number throws in CInt and the
            ' catch ignores it.
            Me.DataTableA4TableAdapter.FillByOrderID(Me.jalvitiaDataSet.DataTableA4, CInt(ComboBox1.Text))
            Me.OrdersTableAdapter.FillByOrderID(Me.jalvitiaDataSet.Orders, CInt(ComboBox1.Text))
            ' Uses the customer id that the boxes show after the two fills above.
            Me.CustomersTableAdapter.FillByCustomerID(Me.jalvitiaDataSet.Customers, CInt(CustomerIDTextBox.Text))
            ' The title gains another order number suffix for each selection, until Fillreport
            ' replaces it when it sets a report path.
            Me.Text = Me.Text & "  流水号 " & OrderIDTextBox.Text
            Fillreport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DiscountTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountTextBox.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub
End Class
End Namespace
