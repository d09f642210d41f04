' Loads a JSON configuration string into process-wide shared settings, then drives a WinForms form
' that prints or exports an A4 order document through a local RDLC report. 获取设置 parses the JSON,
' saves it to user settings, copies each key into 设置项 and sets the MsSQL connection string, so it
' must run before 打印 or 打印A4_输出PDF create the form. The form's Load event runs Reload, which binds
' the order header, customer and order rows to hidden controls and picks a line-item query.
' Fillreport then sends control to FillALB (delivery note) or FillFAC (invoice), which choose an
' .rdlc layout and set its parameters from those controls and from 设置项. The finished report is
' written as a PDF by AutoExpPDF, shown as a preview, or printed by ButtonPrint_Click: Export
' renders EMF pages into m_streams through CreateStream, and Print and PrintPage draw one stream
' per printed page.
Imports System.IO
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class 手撸控件
    
    ''' <summary>
    ''' Shared JObject field; 获取设置 parses into its own local JObject and does not assign this field.
    ''' </summary>
    Public Shared 设置 As JObject

    ''' <summary>
    ''' Parses the JSON text in cmd and, if it is an object with at least one property, saves the
    ''' raw text to user settings and copies each named key into the matching 设置项 field. Returns ""
    ''' on success or when there is nothing to do, and "Err:" plus the exception message when
    ''' parsing or any conversion fails. Assignments run one after another, so a failure partway
    ''' leaves the earlier fields already updated and the raw text already saved.
    ''' </summary>
    Public Shared Function 获取设置(ByVal cmd) As Object
        Try
            ' cmd has no declared type, so Length is resolved at run time. Nothing or an empty
            ' string returns "" and leaves every setting as it was.
            If cmd Is Nothing OrElse cmd.length = 0 Then
                Return ""
            End If
            Dim json1 As JObject
            ' A top-level JSON array or scalar fails this cast, and the catch turns that into the
            ' "Err:" result.
            json1 = CType(JsonConvert.DeserializeObject(cmd), JObject)
            ' An object with no properties, such as {}, skips the whole block and returns "" with
            ' the previous settings untouched.
            If (json1) IsNot Nothing And json1.HasValues Then
                ' The raw text is persisted before any field is copied, so the saved configuration
                ' is the full input even if a later key fails to convert.
                My.MySettingsProperty.Settings.cfgs = cmd
                My.MySettingsProperty.Settings.Save()
                设置项.DetailsTicketSQL = json1("DetailsTicketSQL")

                设置项.Facformat = json1("Facformat")
                设置项.Albformat = json1("Albformat")
                设置项.OrderUseBarCode = json1("OrderUseBarCode")
                设置项.UseEmployyeComisionWithBase = json1("UseEmployyeComisionWithBase") 'UseEmployyeComisionWithBase
                设置项.OrderOrderByLast2Codes = json1("OrderOrderByLast2Codes")
                设置项.OrderOrderByLastCode = json1("OrderOrderByLastCode")
                设置项.OrderPrnById = json1("OrderPrnById")
                设置项.OrderA4_NoSort = json1("OrderA4_NoSort")
                设置项.PRINT_PREVIEW = json1("PRINT_PREVIEW")
                设置项.Use3SerialFacturaID = json1("Use3SerialFacturaID")
                设置项.F3_Txt = json1("F3_Txt") 'Use3SerialFacturaID = bool Serie2 標題 顯示
                设置项.F2_Txt = json1("F2_Txt") 'Use3SerialFacturaID = bool Serie2 標題 顯示

                设置项.CompanyName = json1("CompanyName")
                设置项.CompanyName2 = json1("CompanyName2")
                设置项.CIF_text = json1("CIF_text")
                设置项.TaxNo = json1("TaxNo")
                设置项.Adress = json1("Adress")
                设置项.City = json1("City")
                设置项.Region = json1("Region")
                设置项.PostalCode = json1("PostalCode")
                设置项.Phone = json1("Phone")
                设置项.Fax = json1("Fax")
                设置项.foot_txt = json1("foot_txt")
                设置项.foot_txt2 = json1("foot_txt2")
                设置项.foot_txt3 = json1("foot_txt3")
                设置项.DateFormat = json1("DateFormat") 'orderA4
                设置项.OrderA4PrnFoot = json1("OrderA4PrnFoot") 'orderA4PrnFoot
                设置项.ReportA4_withPayMode = json1("ReportA4_withPayMode")
                设置项.A4withClientContactName = json1("A4withClientContactName")
                设置项.PrintTicketLang1 = json1("PrintTicketLang1")

                设置项.MainSaleDiamelBits = json1("MainSaleDiamelBits")
                设置项.TicketCantDemil = json1("TicketCantDemil")
                设置项.A4AlbarabPrintHead = json1("A4AlbarabPrintHead")
                设置项.Order_Customer = json1("Order_Customer")
                设置项.orders_PicCol_show = json1("orders_PicCol_show")
                设置项.OrdersDtoDto2 = json1("OrdersDtoDto2")
                设置项.OrdersImp2Codes = json1("OrdersImp2Codes")
                设置项.PuchaseInputPreBarcode = json1("PuchaseInputPreBarcode")
                设置项.Use3Units = json1("Use3Units")
                设置项.DoubleUnits = json1("DoubleUnits")
                设置项.OrderPeditoCONiva = json1("OrderPeditoCONiva")
                设置项.DebugDispSQL = json1("DebugDispSQL")
                设置项.OrderSaveTime = json1("OrderSaveTime")
                设置项.DiamelBits = json1("DiamelBits")

                设置项.Orders_Cus_FacturaPath = json1("Orders_Cus_FacturaPath")
                设置项.OrdersFacturaCobocalleja = json1("OrdersFacturaCobocalleja")

                设置项.PageWidth = json1("PageWidth")
                设置项.PageHeight = json1("PageHeight")
                设置项.MarginTop = json1("MarginTop")
                设置项.MarginLeft = json1("MarginLeft")
                设置项.MarginRight = json1("MarginRight")
                设置项.MarginBottom = json1("MarginBottom")


                设置项.PrinterCookName = (json1("PrinterCookName"))
                设置项.AlbaranP = json1("AlbaranP")
                设置项.FacturaP = json1("FacturaP")

                设置项.AutoExpPDFFilename = json1("AutoExpPDFFilename")

                设置项.ConnectionString = (json1("ConnectionString"))
                设置项.Prn_OrderID = json1("Prn_OrderID")
                设置项.输出PDF = json1("PDF")
                设置项.AutoClose = json1("AutoClose")

                ' The connection string is also written to the MsSQL helper, through which every
                ' query in 打印大票 runs, so the form queries the database named in this
                ' configuration.
                DORVOLIO.vb.MsSQL.ConnectionString = json1("ConnectionString")
            End If
        Catch ex As Exception
            ' Callers tell failure from success by the "Err:" prefix. Every other path returns the
            ' empty string.
            Return "Err:" & ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Opens one report form for one order. With no argument, the order id and the PDF flag come
    ''' from 设置项. Otherwise arr1(0) is the order id and arr1(1) is the PDF flag. Show raises the
    ''' form's Load event, which runs Reload, so the report work starts inside this call.
    ''' </summary>
    Public Shared Sub 打印(Optional arr1 = Nothing)
        Console.WriteLine(String.Format("{0}: Task {1} started", Now.ToString, If(arr1 Is Nothing, "", arr1(0))))
        Dim q As New 打印大票
        ' The value is converted at run time into the form's Integer field. A zero id makes Reload
        ' do nothing.
        q.Prn_OrderID = If(arr1 Is Nothing, 设置项.Prn_OrderID, arr1(0))
        q.输出PDF = If(arr1 Is Nothing, 设置项.输出PDF, arr1(1))
        q.Show()
        Console.WriteLine(String.Format("{0}: Task {1} finished", Now.ToString, If(arr1 Is Nothing, "", arr1(0))))
    End Sub

    ''' <summary>
    ''' Process-wide shared settings. Most fields are filled by 获取设置 and read by every 打印大票
    ''' instance. FillALB and FillFAC also write back to Albformat and Facformat when those hold
    ''' "0", so that change is seen by every later form.
    ''' </summary>
    Public Class 设置项

        ''' <summary>
        ''' Line-item SQL text used by Reload when SpecQueryString is empty. Each "OID" in it is
        ''' replaced by the order id.
        ''' </summary>
        Public Shared DetailsTicketSQL As String
        ''' <summary>
        ''' Invoice format string. Reload reads its character at index 21 (and 22) to choose the
        ''' line query. FillFAC compares the whole string with twenty zeros to choose between
        ''' Factura2013 and the flag-driven layouts.
        ''' </summary>
        Public Shared Facformat As String
        ''' <summary>
        ''' Delivery-note format string. It plays the same part as Facformat, for orders without an
        ''' invoice number. FillALB also passes its characters at index 8 and 9 as the LINE
        ''' parameter.
        ''' </summary>
        Public Shared Albformat As String
        ''' <summary>
        ''' Makes the index-21 "3" case and the last-code orderings use the barcode variants of
        ''' their queries.
        ''' </summary>
        Public Shared OrderUseBarCode As Boolean
        Public Shared UseEmployyeComisionWithBase As Boolean
        Public Shared OrderOrderByLast2Codes As Boolean
        Public Shared OrderOrderByLastCode As Boolean
        Public Shared OrderPrnById As Boolean
        Public Shared OrderA4_NoSort As Boolean
        ''' <summary>
        ''' When true, and PDF output is off, Reload maximises the form for preview instead of
        ''' printing at once.
        ''' </summary>
        Public Shared PRINT_PREVIEW As Boolean
        ''' <summary>
        ''' When true, AutoExpPDF and ButtonPrint_Click end the whole process with End after their
        ''' work, instead of only closing the form.
        ''' </summary>
        Public Shared AutoClose As Boolean
        ''' <summary>
        ''' Enables the second and third invoice series: the F3 value, or else the F2 value,
        ''' prefixed by its caption, replaces the invoice number in the report and in the PDF file
        ''' name.
        ''' </summary>
        Public Shared Use3SerialFacturaID As Boolean
        Public Shared F3_Txt As String
        Public Shared F2_Txt As String
        Public Shared CompanyName As String
        Public Shared CompanyName2 As String
        Public Shared CIF_text As String
        Public Shared TaxNo As String
        Public Shared Adress As String
        Public Shared City As String
        Public Shared Region As String
        Public Shared PostalCode As String
        Public Shared Phone As String
        Public Shared Fax As String
        Public Shared foot_txt As String
        Public Shared foot_txt2 As String
        Public Shared foot_txt3 As String
        ''' <summary>
        ''' 2 selects format "f", 1 selects "g", and 0 selects "d/M/yyyy H:mm" for the printed date.
        ''' Any other value keeps the DateTimePicker's default ToString text.
        ''' </summary>
        Public Shared DateFormat As Integer
        Public Shared OrderA4PrnFoot As Boolean
        Public Shared ReportA4_withPayMode As Boolean
        Public Shared A4withClientContactName As Boolean
        ''' <summary>
        ''' Language code read as text. "1" selects the lang1 layouts, "4" drops the CIF caption
        ''' from the company tax number, and the value plus 2 picks the localized cash caption.
        ''' </summary>
        Public Shared PrintTicketLang1 As String
        ''' <summary>
        ''' Passed to the layouts as the FormatNumber_SaleDiamelBits parameter.
        ''' </summary>
        Public Shared MainSaleDiamelBits As Decimal
        ''' <summary>
        ''' When false, the DiamelBits report parameter is forced to "0". When Albformat is the
        ''' all-zero pattern, it also selects the plain or with-head Albaran layout.
        ''' </summary>
        Public Shared TicketCantDemil As Boolean 'TicketCantDemil
        Public Shared A4AlbarabPrintHead As Boolean
        Public Shared Order_Customer As Boolean
        Public Shared orders_PicCol_show As Boolean
        Public Shared OrdersDtoDto2 As Boolean
        Public Shared OrdersImp2Codes As Boolean
        Public Shared PuchaseInputPreBarcode As Boolean
        Public Shared Use3Units As Boolean
        Public Shared DoubleUnits As Boolean
        Public Shared OrderPeditoCONiva As Boolean
        Public Shared DebugDispSQL As Boolean
        Public Shared OrderSaveTime As Boolean
        ''' <summary>
        ''' Decimal-places value passed as the DiamelBits parameter, unless TicketCantDemil is
        ''' false.
        ''' </summary>
        Public Shared DiamelBits As Decimal

        ''' <summary>
        ''' Not read from the JSON here. Combined with OrderPeditoCONiva, it makes FillALB choose a
        ''' proforma layout and then hand parameter filling to FillFAC.
        ''' </summary>
        Public Shared FormOrders_CheckBoxFac_Checked As Boolean

        Public Shared OrdersFacturaCobocalleja As Boolean = False
        ''' <summary>
        ''' Full path of an invoice layout. When it is non-empty it replaces the Cus\Factura.rdlc
        ''' choice in FillFAC's Order_Customer branch.
        ''' </summary>
        Public Shared Orders_Cus_FacturaPath As String

        ''' <summary>
        ''' Page size and margins in centimetres for the EMF rendering in Export. Each value is
        ''' written into the DeviceInfo XML with "cm" appended.
        ''' </summary>
        Public Shared PageWidth As Single
        Public Shared PageHeight As Single
        Public Shared MarginTop As Single
        Public Shared MarginLeft As Single
        Public Shared MarginRight As Single
        Public Shared MarginBottom As Single
        ''' <summary>
        ''' Name of the printer Print sends pages to. A name that matches no installed printer only
        ''' writes a console message.
        ''' </summary>
        Public Shared PrinterCookName As String   'Cook_Ticket_Printer
        ''' <summary>
        ''' Number of copies printed for a delivery note. A value of 0 or less prints nothing.
        ''' </summary>
        Public Shared AlbaranP As Integer
        ''' <summary>
        ''' Number of copies printed when the order has an invoice number.
        ''' </summary>
        Public Shared FacturaP As Integer
        ''' <summary>
        ''' Not read from the JSON. When true, and reportType is neither 1001 nor 1002, it selects
        ''' the FillByWANGYIPrecio2 line query ahead of the ordering flags.
        ''' </summary>
        Public Shared PVS As Boolean = False
        ''' <summary>
        ''' Default order id for 打印 when no argument is passed. It is kept as a JToken and converted
        ''' when assigned to the form's Integer field.
        ''' </summary>
        Friend Shared Prn_OrderID As JToken
        ''' <summary>
        ''' Default PDF-output flag for 打印 and 打印A4_输出PDF, kept as a JToken until it is assigned to
        ''' the form's Boolean field.
        ''' </summary>
        Public Shared Property 输出PDF As JToken

        ''' <summary>
        ''' Set by AutoExpPDF to the full path of the last PDF written, so a caller can find the
        ''' file after export.
        ''' </summary>
        Public Shared AutoExpPDFFilename As String = ""
        Public Shared ConnectionString As String = ""
        ''' <summary>
        ''' Captions for the pay-mode line built in FillALB and FillFAC: one per payment kind,
        ''' appended in the order cash, card, others, bank.
        ''' </summary>
        Class multi_leng_str
            Public Shared cash_txt As String
            Public Shared pay4card_txt As String
            Public Shared pay4others_txt As String
            Public Shared pay4banco_txt As String
        End Class
    End Class


    ''' <summary>
    ''' 打印大票。
    ''' </summary>
    Partial Class 打印大票

        ''' <summary>
        ''' Order to print. Reload does nothing while it is 0.
        ''' </summary>
        Public Prn_OrderID As Integer = 0
        ''' <summary>
        ''' When true, Reload exports a PDF through AutoExpPDF instead of previewing or printing.
        ''' </summary>
        Public 输出PDF As Boolean = False
        ''' <summary>
        ''' Count of retries Reload has made after a report failure. Load resets it to 0, and it is
        ''' capped at 10.
        ''' </summary>
        Private reloadTimes As Integer = 10
        ''' <summary>
        ''' 1001 and 1002 select the ETotal and ECTotal totals and their line queries, and always
        ''' use the delivery-note path. Any other nonzero value names a lang&lt;reportType&gt;
        ''' layout folder, used only if the file exists.
        ''' </summary>
        Private reportType As Integer = 0
        ''' <summary>
        ''' Set to True when the ScalarQuery count is 1 or more. It selects FacturaWithBarcode2.1 in
        ''' the PuchaseInputPreBarcode invoice branch.
        ''' </summary>
        Private apo As Boolean = False
        ''' <summary>
        ''' When non-empty, this SQL replaces every other line query, with each "OID" replaced by
        ''' the order id.
        ''' </summary>
        Public SpecQueryString As String = ""
        ''' <summary>
        ''' Page streams made by CreateStream during Export, one EMF per page. PrintPage reads them
        ''' by index.
        ''' </summary>
        Private m_streams As IList(Of Stream)
        ''' <summary>
        ''' Index of the next stream PrintPage draws. It must be reset to 0 before each Print.
        ''' </summary>
        Private m_currentPageIndex As Integer
        Private ReportPath As String = ""
        ''' <summary>
        ''' Initialised True, so the BaseTotal and TaxTotal parameters carry the captions below
        ''' instead of amounts, except in branches that set the amounts explicitly.
        ''' </summary>
        Private PrnFacturaIvaDetails As Boolean = True
        ''' <summary>
        ''' Caption sent as BaseTotal while PrnFacturaIvaDetails is set.
        ''' </summary>
        Private baseIva1 As String = "BASE IVA"
        ''' <summary>
        ''' Caption sent as TaxTotal while PrnFacturaIvaDetails is set.
        ''' </summary>
        Private TaxTotal1 As String = "IVA"
        ''' <summary>
        ''' Incremented on each Reload and decremented after a PDF export, so it counts Reload runs
        ''' that did not end in a PDF.
        ''' </summary>
        Public runing_t As Integer

        Public Sub New()
            ' This call is required by the designer.
            InitializeComponent()
            ' Add any initialization after the InitializeComponent() call.
        End Sub


        ''' <summary>
        ''' Gives each showing of the form the full retry budget before Reload starts.
        ''' </summary>
        Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Call the procedure that runs the report.
            reloadTimes = 0
            Reload()
        End Sub

        ''' <summary>
        ''' Builds the form's layout in code: fixed sizes and positions, adds the bound controls,
        ''' and sets up the report viewer and grid. It registers the two report data sources by
        ''' name. A local report matches its datasets to data sources by name, so layouts chosen
        ''' later must use these dataset names.
        ''' </summary>
        Public Sub Init()
            With btn
                .Text = "退出"   '按钮1的显示文字
                .Height = 30     '高度
                .Width = 60      '宽度
                .Top = 100         '该控件Top端距离窗口最上端距离
                .Left = 120        '该控件Left端距离窗口最左端距离
            End With


            Me.Text = "打印大票"
            Me.Width = 900
            Me.Height = 900

            Me.Controls.Add(btn)

            Me.Controls.Add(Me.CustomerIDTextBox)
            CustomerIDTextBox.Left = 0
            Me.Controls.Add(Me.FacturaIDTextBox)
            FacturaIDTextBox.Left = 120
            Me.Controls.Add(Me.EmployeTextBox)
            Me.Controls.Add(Me.EmployeTextBox)
            Me.Controls.Add(Me.ButtonPrint)
            ButtonPrint.Left = 180

            Me.Controls.Add(Me.RequiredDateDateTimePicker)
            Me.Controls.Add(Me.DateTimePickerOrderDate)
            Me.Controls.Add(Me.SubTotalTextBox)
            Me.Controls.Add(Me.OrderIDTextBox)
            Me.Controls.Add(Me.F3)
            Me.Controls.Add(Me.F2)
            Me.Controls.Add(Me.AlbaranIDTextBox)
            Me.Controls.Add(Me.PhoneTextBox)
            Me.Controls.Add(Me.LabelRemark)

            Me.Controls.Add(Me.TextBoxCash)
            Me.Controls.Add(Me.TextBoxVISA)
            Me.Controls.Add(Me.TextBoxPayOthers)
            Me.Controls.Add(Me.TextBoxBank)
            Me.Controls.Add(Me.CompanyNameTextBox)

            Me.Controls.Add(Me.AddressTextBox)
            Me.Controls.Add(Me.LabelContactName)

            Me.Controls.Add(Me.PostalCodeTextBox)
            Me.Controls.Add(Me.AddressNumberTextBox)
            Me.Controls.Add(Me.CityTextBox)
            Me.Controls.Add(Me.RegionTextBox)
            Me.Controls.Add(Me.PayModeTextBox)
            Me.Controls.Add(Me.TaxNumberTextBox)
            Me.Controls.Add(Me.LabelTaxNo2)

            Me.Controls.Add(Me.TextBoxBase)
            Me.Controls.Add(Me.TextBoxTax)

            Me.Controls.Add(Me.TextBoxAttachTax)

            Me.Controls.Add(Me.DiscountTextBox)
            Me.Controls.Add(Me.DtoTotalTextBox)

            Me.Controls.Add(Me.TextBoxAtttt)
            Me.Controls.Add(Me.TaxIncludeCheckBox)
            Me.Controls.Add(Me.Label2)


            Me.Controls.Add(Me.TextBoxTaxType)


            ' Header dataset for the layouts, fed by the binding source that Reload fills with the
            ' order's header row.
            Me.ReportDataSource3.Name = "jalvitiaDataSet_DataTableA4"
            Me.ReportDataSource3.Value = Me.DataTableA4BindingSource
            ' Line-item dataset, fed by the binding source that Reload fills from the chosen
            ' detail query.
            Me.ReportDataSource4.Name = "jalvitiaDataSet_Order_Details_Ticket"
            Me.ReportDataSource4.Value = Me.Order_Details_TicketBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(Me.ReportDataSource3)
            Me.ReportViewer1.LocalReport.DataSources.Add(Me.ReportDataSource4)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "tienda_Sql.Albaran2Unis.rdlc"
            Me.ReportViewer1.Name = "ReportViewer1"
            Me.ReportViewer1.ShowBackButton = False
            Me.ReportViewer1.ShowCredentialPrompts = False
            Me.ReportViewer1.ShowDocumentMapButton = False
            Me.ReportViewer1.ShowParameterPrompts = False
            Me.ReportViewer1.ShowProgress = False
            Me.ReportViewer1.ShowPromptAreaButton = False
            Me.ReportViewer1.ShowRefreshButton = False
            Me.ReportViewer1.ShowStopButton = False
            ' Zoom is set by percent, and the toolbar buttons are hidden because the form is
            ' driven by code.
            Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent

            With ReportViewer1
                .Height = 600
                .Width = 600
                .Top = 50
                .Left = 600
            End With

            Me.Controls.Add(ReportViewer1)


            ' Layouts may load images from disk. The AppPath parameter passes the photo folder for
            ' that.
            Me.ReportViewer1.LocalReport.EnableExternalImages = True   '启用外部图片

            ' Print layout view shows page breaks as they will print, which matches the EMF pages
            ' that Export renders.
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

            Me.OrderDetails_TaxDataGridView.Name = "OrderDetails_TaxDataGridView"
            With OrderDetails_TaxDataGridView
                .Height = 600
                .Width = 600
                .Top = 50
                .Left = 0
            End With
            ' The grid shares the line-item binding source, so it shows the same rows as the
            ' report.
            Me.OrderDetails_TaxDataGridView.DataSource = Me.Order_Details_TicketBindingSource  '设置数据源

            Me.Controls.Add(OrderDetails_TaxDataGridView)
        End Sub

        ''' <summary>
        ''' Shows a message box and then closes the form.
        ''' </summary>
        Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn.Click
            MsgBox("这是我用代码新建的Form")

            ' The button closes this window.
            Me.Close()
        End Sub

        ''' <summary>
        ''' Main pipeline for one order. It binds header, customer and order rows to hidden
        ''' controls, chooses a line-item query, fills the report, then exports, previews or prints.
        ''' The header must be bound first, because the customer lookup and the query choice read
        ''' CustomerIDTextBox and FacturaIDTextBox. Every stage swallows its own exceptions, so a
        ''' failed stage leaves its controls empty and later stages keep going.
        ''' </summary>
        Private Sub Reload()
            runing_t += 1
            Try
                ' CreateStream writes page files into this temp folder, so it has to exist before
                ' printing.
                If Not My.Computer.FileSystem.DirectoryExists(ModuleMain.AppTempPath & "\temp") Then My.Computer.FileSystem.CreateDirectory(ModuleMain.AppTempPath & "\temp")
            Catch ex As Exception
            End Try
            Try
                If Prn_OrderID <> 0 Then
                    ' Writes a start entry to the sale log for this order, labelled with the
                    ' machine name. A matching end entry follows the report stage.
                    DORVOLIO.vb.Orders.Set_log_sale_local(Prn_OrderID.ToString(), "(" & My.Computer.Name & ") 打印A4开始", 0, "")
                    Try
                        ' Only a count of 1 or more sets apo. A failed query or conversion leaves
                        ' it unchanged.
                        If CInt(DORVOLIO.vb.MsSQL.SQL_quiry1(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.ScalarQuery(CStr(Prn_OrderID)), False, False)) >= 1 Then apo = True
                    Catch ex As Exception
                    End Try
                    Try
                        ' Header row for the order. The bindings below copy its columns into
                        ' controls that FillALB and FillFAC read as report parameters.
                        Dim tableA4 As DataTable = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.DataTableA4TableAdapter.FillByOrderID(CStr(Prn_OrderID)))
                        DataTableA4BindingSource.DataSource = tableA4
                        ' Bindings are cleared here, and on EmployeTextBox, before adding. The
                        ' other controls get new bindings each time without clearing.
                        CustomerIDTextBox.DataBindings.Clear()
                        CustomerIDTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "CustomerID", True))
                        FacturaIDTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "FacturaID", True))
                        RequiredDateDateTimePicker.DataBindings.Add(New Binding("Value", DataTableA4BindingSource, "RequiredDate", True))
                        SubTotalTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "SubTotal", True))
                        OrderIDTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "OrderID", True))
                        F3.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "FacturaID3", True))
                        F2.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "FacturaID2", True))
                        AlbaranIDTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "AlbaranID", True))
                        CompanyNameTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "CompanyName", True))
                        PayModeTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "PayMode", True))
                        TaxNumberTextBox.DataBindings.Add(New Binding("Text", DataTableA4BindingSource, "TaxNumber", True))
                        ' The customer lookup below sends this label's text to the database. The
                        ' bound CustomerID is read into this label before that query runs.
                        If Not DORVOLIO.Core.Tools.IsNumeric(CustomerIDTextBox.Text) Then
                            CustomerIDTextBox.DataBindings("Text").ReadValue()
                        End If
                        Iva_calc()
                    Catch ex As Exception
                    End Try
                    Try
                        ' The customer is looked up with the CustomerID text bound above. An empty
                        ' or unknown id leaves the customer controls empty.
                        Dim tableCustomers As DataTable = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.CustomersTableAdapter.FillByCustomerID(CustomerIDTextBox.Text))
                        CustomersBindingSource.DataSource = tableCustomers
                        PhoneTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "Phone", True))
                        AddressTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "Address", True))
                        LabelContactName.DataBindings.Add(New Binding("Text", CustomersBindingSource, "ContactName", True))
                        PostalCodeTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "PostalCode", True))
                        AddressNumberTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "AddressNumber", True))
                        CityTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "City", True))
                        RegionTextBox.DataBindings.Add(New Binding("Text", CustomersBindingSource, "Region", True))
                        LabelTaxNo2.DataBindings.Add(New Binding("Text", CustomersBindingSource, "TaxNumber2", True))
                    Catch ex As Exception
                    End Try
                    Try
                        ' Order row: employee, dates, payment amounts, tax fields and remark, each
                        ' bound to the control that later builds a report parameter.
                        Dim tableOrders As DataTable = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.OrdersTableAdapter.FillByOrderID(CStr(Prn_OrderID)))
                        OrdersBindingSource.DataSource = tableOrders
                        EmployeTextBox.DataBindings.Clear()
                        EmployeTextBox.DataBindings.Add(New Binding("Text", OrdersBindingSource, "EmployeeID", True))
                        DateTimePickerOrderDate.DataBindings.Add(New Binding("Value", OrdersBindingSource, "OrderDate", True))
                        TaxIncludeCheckBox.DataBindings.Add(New Binding("Checked", OrdersBindingSource, "TaxInclude", True))
                        LabelRemark.DataBindings.Add(New Binding("Text", OrdersBindingSource, "Remark", True))
                        TextBoxCash.DataBindings.Add(New Binding("Text", OrdersBindingSource, "Cash", True))
                        TextBoxVISA.DataBindings.Add(New Binding("Text", OrdersBindingSource, "VISA", True))
                        TextBoxPayOthers.DataBindings.Add(New Binding("Text", OrdersBindingSource, "PayOthers", True))
                        TextBoxBank.DataBindings.Add(New Binding("Text", OrdersBindingSource, "Bank", True))
                        TextBoxBase.DataBindings.Add(New Binding("Text", OrdersBindingSource, "PriceBase", True))
                        TextBoxTaxType.DataBindings.Add(New Binding("Text", OrdersBindingSource, "TaxType", True))
                        TextBoxAttachTax.DataBindings.Add(New Binding("Text", OrdersBindingSource, "AttachTax", True))
                        DiscountTextBox.DataBindings.Add(New Binding("Text", OrdersBindingSource, "Discount", True))
                        ' DtoTotalTextBox takes its value from the ShipName column. FillALB and
                        ' FillFAC negate it before passing it as DtoTotal.
                        DtoTotalTextBox.DataBindings.Add(New Binding("Text", OrdersBindingSource, "ShipName", True))
                        TextBoxAtttt.DataBindings.Add(New Binding("Text", OrdersBindingSource, "ValueAddTax", True))
                        TextBoxTax.DataBindings.Add(New Binding("Text", OrdersBindingSource, "TaxC", True))
                    Catch ex As Exception
                    End Try
                    ' Line query priority: SpecQueryString, then 设置项.DetailsTicketSQL, then the
                    ' built-in choice from the format string and flags.
                    If SpecQueryString.Length > 0 Then
                        Dim tableSpec As DataTable = DORVOLIO.vb.MsSQL.GetData(SpecQueryString.Replace("OID", CStr(Prn_OrderID)))
                        Order_Details_TicketBindingSource.DataSource = tableSpec
                    ElseIf 设置项.DetailsTicketSQL.Length > 0 Then
                        Dim detailsSql As String = 设置项.DetailsTicketSQL
                        Dim tableDetails As DataTable = DORVOLIO.vb.MsSQL.GetData(detailsSql.Replace("OID", CStr(Prn_OrderID)))
                        Order_Details_TicketBindingSource.DataSource = tableDetails
                    Else
                        Try
                            Dim fmt As String
                            ' After this step FacturaIDTextBox is either a nonzero number or
                            ' Nothing. Nothing means a delivery note, and fmt is then taken from
                            ' Albformat.
                            Try
                                If DORVOLIO.Core.Tools.IsNumeric(FacturaIDTextBox.Text) Then
                                    If FacturaIDTextBox.Text = "0" Then FacturaIDTextBox.Text = Nothing
                                Else
                                    FacturaIDTextBox.Text = Nothing
                                End If
                            Catch ex As Exception
                            End Try
                            ' Example: an order with invoice number 0 is cleared to Nothing here,
                            ' so fmt becomes Albformat rather than Facformat.
                            fmt = 设置项.Facformat
                            If FacturaIDTextBox.Text = Nothing Then fmt = 设置项.Albformat
                            If Not Len(fmt) < 21 Then
                                ' The character at index 21 picks the query: "1" FillByESP, "2"
                                ' FillByCHN, "3" one of the two RemoveChnBarcode variants. Any
                                ' other character falls through to the checks below.
                                Select Case fmt.Substring(21, 1)
                                    Case 1
                                        Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByESP(CStr(Prn_OrderID)))
                                        ' Exit Try ends the selection so the flag checks below do
                                        ' not replace this choice.
                                        Exit Try
                                    Case 2
                                        Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByCHN(CStr(Prn_OrderID)))
                                        Exit Try
                                    Case 3
                                        If 设置项.OrderUseBarCode Then
                                            Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByRemoveChnBarcode(CStr(Prn_OrderID)))
                                        Else
                                            Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByRemoveChnBarcode2(CStr(Prn_OrderID)))
                                        End If
                                        Exit Try
                                End Select
                            End If
                            If Not Len(fmt) < 23 Then
                                ' The 23rd character (index 22) set to "1" uses the FillByPrice8
                                ' lines. This needs an invoice number and the customer's fjson
                                ' 'ibee' value equal to "True". The query embeds
                                ' CustomerIDTextBox.Text, which Reload reads from the bound CustomerID.
                                If fmt.Substring(22, 1) = "1" AndAlso FacturaIDTextBox.Text IsNot Nothing Then
                                    If DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT  dbo.fn_parsejson(fjson, N'ibee')  FROM  [Customers] where [CustomerID]=" & CustomerIDTextBox.Text, True, False) = "True" Then
                                        Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByPrice8(CStr(Prn_OrderID)))
                                        Exit Try
                                    End If
                                End If
                            End If
                            ' Fallback order when no format character decided: reportType 1001,
                            ' then 1002, then PVS, then the ordering flags. FillByBarCode is the
                            ' default when none of these apply.
                            If reportType = 1001 Then
                                Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByEDiscount(CStr(Prn_OrderID)))
                            ElseIf reportType = 1002 Then
                                If 设置项.UseEmployyeComisionWithBase Then
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByEDC(CStr(Prn_OrderID)))
                                Else
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByEDC(CStr(Prn_OrderID)))
                                End If
                            ElseIf 设置项.PVS Then
                                Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByWANGYIPrecio2(CStr(Prn_OrderID)))
                            ElseIf 设置项.OrderOrderByLast2Codes Then
                                If 设置项.OrderUseBarCode Then
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByLast2BarCodes(CStr(Prn_OrderID)))
                                Else
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByLast2Codes(CStr(Prn_OrderID)))
                                End If
                            ElseIf 设置项.OrderOrderByLastCode Then
                                If 设置项.OrderUseBarCode Then
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByLastBarCode(CStr(Prn_OrderID)))
                                Else
                                    Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByLastCode(CStr(Prn_OrderID)))
                                End If
                            ElseIf 设置项.OrderPrnById Then
                                Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByUserCode(CStr(Prn_OrderID)))
                            ElseIf 设置项.OrderA4_NoSort Then
                                ' OrderA4_NoSort uses the plain Fill query. The default below
                                ' orders by barcode.
                                Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.Fill(CStr(Prn_OrderID)))
                            Else
                                Order_Details_TicketBindingSource.DataSource = DORVOLIO.vb.MsSQL.GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByBarCode(CStr(Prn_OrderID)))
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                    Try
                        ' Parameters and layout are set before RefreshReport, because the viewer
                        ' renders the layout that Fillreport has chosen.
                        Fillreport()
                        ReportViewer1.RefreshReport()
                        ' A PDF export closes the form itself. Without PDF, the preview setting
                        ' maximises the form for viewing, and otherwise the form is minimised and
                        ' printing starts at once through the print button's handler.
                        If 输出PDF Then
                            AutoExpPDF()
                            runing_t -= 1
                        ElseIf 设置项.PRINT_PREVIEW Then
                            WindowState = FormWindowState.Maximized
                        Else
                            WindowState = FormWindowState.Minimized
                            ButtonPrint.PerformClick()
                        End If
                    Catch ex As Exception
                        ModuleMain.Log(ex.Message, "")
                        ' Reruns the whole Reload, bindings included, up to 10 more times. The
                        ' retry log line is written after the nested attempt returns. Example: the
                        ' first failure moves reloadTimes from 0 to 1 before the rerun.
                        If reloadTimes < 10 Then
                            reloadTimes += 1
                            Reload()
                            ModuleMain.Log("OID:" & Prn_OrderID & " . 重试：" & reloadTimes, "")
                        Else
                            ' After the tenth retry the error goes to the output window rather
                            ' than to another attempt.
                            My.Forms.FormOuput.Show()
                            My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                            ModuleMain.Log("重试超10次，OID" & Prn_OrderID, "")
                        End If
                    End Try
                    ' Written even when the report stage failed, because that stage's exceptions
                    ' are caught above.
                    DORVOLIO.vb.Orders.Set_log_sale_local(Prn_OrderID.ToString(), "(" & My.Computer.Name & ") 打印A4结束", 0, "")
                End If
            Catch ex As Exception
            End Try
        End Sub

        Private Sub Iva_calc()
        End Sub

        ''' <summary>
        ''' Normalises the bound header values and then fills parameters with the delivery-note or
        ''' the invoice routine. reportType 1001/1002 and a missing invoice number choose FillALB.
        ''' An exception anywhere also falls back to FillALB.
        ''' </summary>
        Private Sub Fillreport()
            Try
                ' Unless OrderSaveTime is set, the printed date (RequiredDate) is replaced by the
                ' order date.
                If Not 设置项.OrderSaveTime Then RequiredDateDateTimePicker.Value = DateTimePickerOrderDate.Value
            Catch ex As Exception
            End Try
            Try
                If DORVOLIO.Core.Tools.IsNumeric(FacturaIDTextBox.Text) Then
                    If FacturaIDTextBox.Text = "0" Then FacturaIDTextBox.Text = Nothing
                Else
                    FacturaIDTextBox.Text = Nothing
                End If
            Catch ex As Exception
            End Try
            Try
                ' A stored "0" is replaced by a fixed default pattern. The change is written to
                ' the shared setting, so later forms see it too.
                If 设置项.Albformat = 0 Then 设置项.Albformat = "0000000000902220000000"
            Catch ex As Exception
            End Try
            ReportViewer1.LocalReport.EnableExternalImages = True
            Try
                Try
                    If DORVOLIO.Core.Tools.IsNumeric(EmployeTextBox.Text) Then
                        ' Adds the employee's UserID after the numeric employee id for the
                        ' Vendedor parameter: "5" becomes "5 " followed by the UserID from Config.
                        ' A non-numeric value is left as it is.
                        EmployeTextBox.Text &= " " & DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT UserID  FROM Config where EmployeeID='" & EmployeTextBox.Text & "'", True, False)
                    End If
                Catch ex As Exception
                End Try
                If reportType = 1001 OrElse reportType = 1002 Then
                    FillALB()
                ElseIf FacturaIDTextBox.Text = Nothing Then
                    FillALB()
                Else
                    FillFAC()
                End If
            Catch ex As Exception
                FillALB()
            End Try
        End Sub

        ''' <summary>
        ''' Renders the current report to PDF and writes it under Desktop\EXP_PDF. The default name
        ''' is Order_&lt;order&gt;_Factura_&lt;invoice&gt;. A numeric invoice number gives
        ''' Factura_&lt;invoice&gt;. With the three series enabled, an F3 or F2 number goes into its
        ''' caption's subfolder, for example F3_Txt "A" and F3 "12" give EXP_PDF\A\A12.pdf.
        ''' FileMode.Create overwrites a file of the same name. The path is recorded in
        ''' 设置项.AutoExpPDFFilename.
        ''' </summary>
        Private Sub AutoExpPDF()
            Dim warnings As Warning() = Nothing
            Dim streamIds As String() = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing
            ' A Nothing device info renders the PDF with the layout's own page settings. The
            ' custom margins in 设置项 apply only to the EMF print path.
            Dim bytes As Byte() = ReportViewer1.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, streamIds, warnings)
            If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF") Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF")
            If 设置项.Use3SerialFacturaID Then
                ' The series subfolders are created before writing, because FileStream does not
                ' create missing folders.
                If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & 设置项.F3_Txt) Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & 设置项.F3_Txt)
                If Not My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & 设置项.F2_Txt) Then My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & 设置项.F2_Txt)
            End If
            Dim fileName As String = "Order_" & OrderIDTextBox.Text & "_Factura_" & FacturaIDTextBox.Text
            Dim fs As FileStream
            Try
                If DORVOLIO.Core.Tools.IsNumeric(FacturaIDTextBox.Text) Then
                    fileName = "Factura_" & FacturaIDTextBox.Text
                    If 设置项.Use3SerialFacturaID Then
                        If F3.Text.Length > 0 Then
                            fileName = 设置项.F3_Txt & "\" & 设置项.F3_Txt & F3.Text
                        ElseIf F2.Text.Length > 0 Then
                            fileName = 设置项.F2_Txt & "\" & 设置项.F2_Txt & F2.Text
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
            Dim pdfPath As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\" & fileName & ".pdf"
            设置项.AutoExpPDFFilename = pdfPath
            fs = New FileStream(pdfPath, FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
            fs.Close()
            ' End stops the whole process here, so Close runs only when AutoClose is off.
            If 设置项.AutoClose Then End
            Close()
        End Sub

        ''' <summary>
        ''' Builds delivery-note parameters from the bound controls and from 设置项, chooses an Albaran
        ''' layout, and sets the parameters. Layouts declare different parameter lists, and
        ''' SetParameters fails when given one a layout lacks, so each branch sends its own list and
        ''' the catch retries with shorter ones.
        ''' </summary>
        Private Sub FillALB()
            ReportViewer1.LocalReport.EnableExternalImages = True
            Try
                ' Same "0" default as in Fillreport, compared here as text.
                If 设置项.Albformat = "0" Then 设置项.Albformat = "0000000000902220000000"
            Catch ex As Exception
            End Try
            Try
                Dim companyName As String = 设置项.CompanyName
                Dim companyName2 As String = 设置项.CompanyName2
                ' The company tax line is CIF_text, a space, then TaxNo. Language "4" drops the
                ' caption and leaves TaxNo alone.
                Dim taxNo As String = 设置项.CIF_text & " " & 设置项.TaxNo
                If 设置项.PrintTicketLang1 = "4" Then taxNo = 设置项.TaxNo
                Dim adress As String = 设置项.Adress
                Dim city As String = 设置项.City
                Dim regionName As String = 设置项.Region
                Dim postalCode As String = 设置项.PostalCode
                Dim phone As String = 设置项.Phone
                Dim fax As String = 设置项.Fax
                Dim foot1 As String = 设置项.foot_txt
                Dim foot2 As String = 设置项.foot_txt2
                Dim foot3 As String = 设置项.foot_txt3
                Dim fecha As String = RequiredDateDateTimePicker.Value.ToString()
                Dim fechaDate As Date = RequiredDateDateTimePicker.Value
                Try
                    ' Example: format 0 prints day and month without leading zeros and a 24-hour
                    ' time. A format failure falls back to the default ToString text.
                    Select Case 设置项.DateFormat
                        Case 2
                            fecha = Format(fechaDate, "f")
                        Case 1
                            fecha = Format(fechaDate, "g")
                        Case 0
                            fecha = Format(fechaDate, "d/M/yyyy H:mm")
                    End Select
                Catch ex As Exception
                    fecha = RequiredDateDateTimePicker.Value.ToString()
                End Try
                Dim pName1 As New ReportParameter("Name1", companyName)
                Dim pName2 As New ReportParameter("Name2", companyName2)
                Dim pAdress As New ReportParameter("Adress", adress)
                Dim pPostcode As New ReportParameter("Postcode", postalCode & "  " & city & "  " & regionName)
                Dim pTaxNO As New ReportParameter("Tax_NO", taxNo)
                Dim pTlf As New ReportParameter("Tlf", "Tel:" & phone)
                Dim pFax As New ReportParameter("fax", "Fax:" & fax)
                Dim pAlbaranID As New ReportParameter("AlbaranID", AlbaranIDTextBox.Text)
                Dim pFacturaID As New ReportParameter("FacturaID", FacturaIDTextBox.Text)
                ' When enabled, the F3 number wins over F2, and each is prefixed by its caption.
                ' With neither set, the plain invoice number stays.
                If 设置项.Use3SerialFacturaID Then
                    If F3.Text.Length > 0 Then
                        pFacturaID = New ReportParameter("FacturaID", 设置项.F3_Txt & F3.Text)
                    ElseIf F2.Text.Length > 0 Then
                        pFacturaID = New ReportParameter("FacturaID", 设置项.F2_Txt & F2.Text)
                    End If
                End If
                Dim pFecha As New ReportParameter("Fecha", fecha)
                Dim pClientID As New ReportParameter("ClientID", CustomerIDTextBox.Text)
                Dim pPedidoID As New ReportParameter("PedidoID", OrderIDTextBox.Text)
                Dim pCustomerTlf As New ReportParameter("CustomerTlf", PhoneTextBox.Text)
                Dim remark As String = LabelRemark.Text
                ' With the footer option, the first footer text goes before the remark, and the
                ' remark's own line breaks become spaces.
                If 设置项.OrderA4PrnFoot Then remark = 设置项.foot_txt & "     " & vbCrLf & LabelRemark.Text.Replace(vbCrLf, " ")
                ' The pay-mode list replaces any remark built above. Each nonzero amount adds its
                ' caption, in the order cash, card, others, bank. Example: cash 10 and bank 5 give
                ' cash_txt + "/ " + pay4banco_txt.
                If 设置项.ReportA4_withPayMode Then
                    Dim payModes As String = ""
                    If TextBoxCash.Text <> 0 Then payModes = 设置项.multi_leng_str.cash_txt & "/ "
                    If TextBoxVISA.Text <> 0 Then payModes = payModes & 设置项.multi_leng_str.pay4card_txt & "/ "
                    If TextBoxPayOthers.Text <> 0 Then payModes = payModes & 设置项.multi_leng_str.pay4others_txt & "/ "
                    If TextBoxBank.Text <> 0 Then payModes &= 设置项.multi_leng_str.pay4banco_txt
                    remark = payModes & vbCrLf & LabelRemark.Text.Replace(vbCrLf, " ")
                End If
                ' Dto2str appends the order's Dto2 value to the remark, and also prefixes it to
                ' LabelRemark.
                remark = Dto2str(remark)
                ' All line breaks become spaces, so the Remark parameter is a single line.
                Dim pRemark As New ReportParameter("Remark", remark.Replace(vbCrLf, " "))
                Dim pCustomerCompanyName As New ReportParameter("CustomerCompanyName", CompanyNameTextBox.Text)
                If 设置项.A4withClientContactName Then pCustomerCompanyName = New ReportParameter("CustomerCompanyName", CompanyNameTextBox.Text & " 联系人: " & LabelContactName.Text)
                Dim pCustomerAdress As New ReportParameter("CustomerAdress", AddressTextBox.Text & "  " & AddressNumberTextBox.Text)
                Dim pCustomerCitys As New ReportParameter("CustomerCitys", PostalCodeTextBox.Text & "   " & CityTextBox.Text & "    " & RegionTextBox.Text)
                ' The printed total is the header SubTotal formatted by the sale-decimals helper.
                ' reportType 1001 and 1002 use ETotal and ECTotal from Orders instead, and a
                ' failed lookup keeps SubTotal.
                Dim total As String = ModuleMain.FormatNumber_SaleDiamelBits(SubTotalTextBox.Text).ToString()
                Try
                    If reportType = 1001 Then
                        total = ModuleMain.FormatNumber_SaleDiamelBits(DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT ETotal FROM Orders  where  OrderID=" & Prn_OrderID, True, False)).ToString()
                    ElseIf reportType = 1002 Then
                        total = ModuleMain.FormatNumber_SaleDiamelBits(DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT ECTotal FROM Orders  where  OrderID=" & Prn_OrderID, True, False)).ToString()
                    End If
                Catch ex As Exception
                End Try
                Dim pTotal As New ReportParameter("Total", total)
                Try
                    ' The stored cash label "Dinero." is replaced by the DSP_Cash setting. The
                    ' second argument is the language number plus 2, so language "1" asks for "3",
                    ' and "Efectivo" is passed as the third argument.
                    If PayModeTextBox.Text = "Dinero." Then PayModeTextBox.Text = DORVOLIO.vb.MsSQL.GetSettings2("DSP_Cash", CStr(CInt(设置项.PrintTicketLang1) + 2), "Efectivo")
                Catch ex As Exception
                End Try
                Dim pPayMode As New ReportParameter("PayMode", PayModeTextBox.Text)
                Dim cTaxNo As String = TaxNumberTextBox.Text
                Try
                    ' A customer's second tax number goes on its own line under the first.
                    If LabelTaxNo2.Text.Length > 0 Then cTaxNo = TaxNumberTextBox.Text & vbCrLf & LabelTaxNo2.Text
                Catch ex As Exception
                End Try
                Dim pCTaxNo As New ReportParameter("CTaxNo", cTaxNo)
                Dim pBaseTotal As New ReportParameter("BaseTotal", TextBoxBase.Text)
                Dim pTaxTotal As New ReportParameter("TaxTotal", TextBoxTax.Text)
                If PrnFacturaIvaDetails Then
                    pBaseTotal = New ReportParameter("BaseTotal", baseIva1)
                    pTaxTotal = New ReportParameter("TaxTotal", TaxTotal1)
                End If
                Dim pAttchTax As New ReportParameter("AttchTax", TextBoxAttachTax.Text)
                Dim pAppPath As New ReportParameter("AppPath", ModuleMain.AppPath & "\Bakup\Photo\")
                Try
                    ' An empty discount is sent as "0".
                    If DiscountTextBox.Text = "" Then DiscountTextBox.Text = "0"
                Catch ex As Exception
                    DiscountTextBox.Text = "0"
                End Try
                Dim pDto As New ReportParameter("Dto", DiscountTextBox.Text)
                Try
                    If DtoTotalTextBox.Text = "" Then DtoTotalTextBox.Text = "0"
                    ' The discount total is sent negated: "12.5" becomes "-12.5", and text that
                    ' cannot parse becomes "0".
                    DtoTotalTextBox.Text = CStr(-CDbl(DtoTotalTextBox.Text))
                Catch ex As Exception
                    DtoTotalTextBox.Text = "0"
                End Try
                Dim pDtoTotal As New ReportParameter("DtoTotal", DtoTotalTextBox.Text)
                Try
                    ' An invoice number of "0" is cleared, so only a real number reaches later
                    ' checks on this control.
                    If FacturaIDTextBox.Text.Length > 0 Then
                        If FacturaIDTextBox.Text = "0" Then FacturaIDTextBox.Text = Nothing
                    End If
                Catch ex As Exception
                End Try
                Dim pVendedor As New ReportParameter("Vendedor", EmployeTextBox.Text)
                Dim pV1981 As New ReportParameter("V1981", "False")
                ' V1981 is "True" only when the ValueAddTax text equals this exact string.
                If TextBoxAtttt.Text = "19811110.0000" Then pV1981 = New ReportParameter("V1981", "True")
                Dim pSaleDiamelBits As New ReportParameter("FormatNumber_SaleDiamelBits", 设置项.MainSaleDiamelBits.ToString())
                Dim pDiamelBits As New ReportParameter("DiamelBits", 设置项.DiamelBits.ToString())
                ' Decimal places are sent as "0" unless TicketCantDemil is set.
                If Not 设置项.TicketCantDemil Then pDiamelBits = New ReportParameter("DiamelBits", "0")
                Try
                    ' Any Albformat other than twenty zeros, including the default pattern, uses
                    ' Albaran2013: from lang<reportType> if that file exists, else lang1 for
                    ' language "1", else the base folder. Twenty zeros hand the choice to the
                    ' flags below, in the order written.
                    If 设置项.Albformat <> "00000000000000000000" Then
                        If reportType <> 0 And My.Computer.FileSystem.FileExists(ModuleMain.AppPath & "\Order\A4-Albaran\lang" & reportType & "\Albaran2013.rdlc") Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\lang" & reportType & "\Albaran2013.rdlc"
                        ElseIf 设置项.PrintTicketLang1 = "1" Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\lang1\Albaran2013.rdlc"
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran2013.rdlc"
                        End If
                    ElseIf 设置项.TicketCantDemil Then
                        ' With TicketCantDemil set and an invoice number present, no path is
                        ' assigned here, so the layout already on the viewer stays.
                        If FacturaIDTextBox.Text = Nothing Then
                            If 设置项.A4AlbarabPrintHead Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\AlbaranWithHead.rdlc"
                            Else
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran.rdlc"
                            End If
                        End If
                    ElseIf 设置项.Order_Customer Then
                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Cus\Albaran.rdlc"
                    ElseIf 设置项.orders_PicCol_show Then
                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Cus\AlbaranPIC.rdlc"
                    ElseIf 设置项.OrdersDtoDto2 Then
                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\AlbaranDtoDto.rdlc"
                    ElseIf 设置项.OrdersImp2Codes Then
                        If 设置项.A4AlbarabPrintHead Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\BarCode\AlbaranWithBarcodeWithHead.rdlc"
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\BarCode\AlbaranWithBarcode.rdlc"
                        End If
                    ElseIf 设置项.PuchaseInputPreBarcode Then
                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\BarCode\AlbaranWithBarcode2.rdlc"
                    Else
                        If 设置项.A4AlbarabPrintHead Then
                            If 设置项.Use3Units Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran3UnisWithHead.rdlc"
                            Else
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\AlbaranWithHead.rdlc"
                            End If
                        Else
                            If 设置项.Use3Units Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran3Unis.rdlc"
                            ElseIf 设置项.DoubleUnits Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran2Unis.rdlc"
                            ElseIf 设置项.OrderPeditoCONiva Then
                                ' Copies the proforma logo to the root of C: once, if the
                                ' application copy exists. A copy failure is reported but does not
                                ' stop the layout choice.
                                Try
                                    If My.Computer.FileSystem.FileExists(ModuleMain.AppPath & "\Order\ReportA4\FacturaPIC\logo.jpg") Then
                                        If Not My.Computer.FileSystem.FileExists("c:\logo.jpg") Then My.Computer.FileSystem.CopyFile(ModuleMain.AppPath & "\Order\ReportA4\FacturaPIC\logo.jpg", "c:\logo.jpg")
                                    End If
                                Catch ex As Exception
                                    My.Forms.FormOuput.Show()
                                    My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                                End Try
                                ' When the invoice checkbox flag is set, the proforma shows real
                                ' base and tax amounts, and its layout depends on whether prices
                                ' include tax.
                                If 设置项.FormOrders_CheckBoxFac_Checked Then
                                    pBaseTotal = New ReportParameter("BaseTotal", TextBoxBase.Text)
                                    pTaxTotal = New ReportParameter("TaxTotal", TextBoxTax.Text)
                                    If TaxIncludeCheckBox.Checked Then
                                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaPIC\Fromorma.rdlc"
                                    Else
                                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaPIC\FromormaIvaNoInc.rdlc"
                                    End If
                                Else
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaPIC\Fromorma2.rdlc"
                                End If
                            Else
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran.rdlc"
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Any failure while choosing a layout falls back to the plain Albaran layout.
                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Albaran\Albaran.rdlc"
                End Try
                ' The window title shows the chosen layout path with the application folder cut to
                ' "\".
                Me.Text = "打印预览.n    Path:" & ReportViewer1.LocalReport.ReportPath.Replace(ModuleMain.AppPath, "\")
                ReportPath = ReportViewer1.LocalReport.ReportPath
                Try
                    ' In the proforma case the parameters are filled by FillFAC, which also
                    ' chooses a new layout path of its own. The picture layout takes base, tax and
                    ' photo-path parameters. A non-zero Albformat adds the format and its LINE
                    ' digits.
                    If 设置项.OrderPeditoCONiva And 设置项.FormOrders_CheckBoxFac_Checked Then
                        FillFAC()
                    ElseIf 设置项.orders_PicCol_show Then
                        Try
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax, pAppPath})
                        Catch ex As Exception
                        End Try
                    ElseIf 设置项.Albformat <> "00000000000000000000" Then
                        Dim pAlbformat As New ReportParameter("Albformat", 设置项.Albformat.ToString())
                        ' LINE is the two characters at index 8 and 9 of Albformat.
                        Dim pLine As New ReportParameter("LINE", 设置项.Albformat.Substring(8, 2))
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pVendedor, pSaleDiamelBits, pDiamelBits, pAlbformat, pLine})
                    Else
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pSaleDiamelBits, pDiamelBits})
                    End If
                Catch ex As Exception
                    ' After reporting the error, SetParameters is tried again with the tax amounts
                    ' added, then without the decimal settings. Each list suits a different
                    ' layout.
                    My.Forms.FormOuput.Show()
                    My.Forms.FormOuput.config_log("ERR  " & ex.Message, True)
                    Try
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax, pSaleDiamelBits, pDiamelBits})
                    Catch ex2 As Exception
                        Try
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax})
                        Catch ex3 As Exception
                        End Try
                    End Try
                End Try
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Builds the same header and customer parameters as FillALB and then chooses an invoice
        ''' layout. Tax amount, Facformat and the flags decide the layout. A non-numeric tax amount
        ''' falls to the catch and the plain Factura layout.
        ''' </summary>
        Private Sub FillFAC()
            ReportViewer1.LocalReport.EnableExternalImages = True
            Try
                ' "0" becomes twenty zeros, the pattern that hands the layout choice to the flags
                ' below.
                If 设置项.Facformat = "0" Then 设置项.Facformat = "00000000000000000000"
            Catch ex As Exception
            End Try
            Try
                Dim companyName As String = 设置项.CompanyName
                Dim companyName2 As String = 设置项.CompanyName2
                Dim taxNo As String = 设置项.CIF_text & " " & 设置项.TaxNo
                If 设置项.PrintTicketLang1 = "4" Then taxNo = 设置项.TaxNo
                Dim adress As String = 设置项.Adress
                Dim city As String = 设置项.City
                Dim regionName As String = 设置项.Region
                Dim postalCode As String = 设置项.PostalCode
                Dim phone As String = 设置项.Phone
                Dim fax As String = 设置项.Fax
                Dim foot1 As String = 设置项.foot_txt
                Dim foot2 As String = 设置项.foot_txt2
                Dim foot3 As String = 设置项.foot_txt3
                Dim fecha As String = RequiredDateDateTimePicker.Value.ToString()
                Dim fechaDate As Date = RequiredDateDateTimePicker.Value
                Try
                    Select Case 设置项.DateFormat
                        Case 2
                            fecha = Format(fechaDate, "f")
                        Case 1
                            fecha = Format(fechaDate, "g")
                        Case 0
                            fecha = Format(fechaDate, "d/M/yyyy H:mm")
                    End Select
                Catch ex As Exception
                    fecha = RequiredDateDateTimePicker.Value.ToString()
                End Try
                Dim pName1 As New ReportParameter("Name1", companyName)
                Dim pName2 As New ReportParameter("Name2", companyName2)
                Dim pAdress As New ReportParameter("Adress", adress)
                Dim pPostcode As New ReportParameter("Postcode", postalCode & "  " & city & "  " & regionName)
                Dim pTaxNO As New ReportParameter("Tax_NO", taxNo)
                Dim pTlf As New ReportParameter("Tlf", "Tel:" & phone)
                Dim pFax As New ReportParameter("fax", "Fax:" & fax)
                Dim pAlbaranID As New ReportParameter("AlbaranID", AlbaranIDTextBox.Text)
                Dim pFacturaID As New ReportParameter("FacturaID", FacturaIDTextBox.Text)
                If 设置项.Use3SerialFacturaID Then
                    If F3.Text.Length > 0 Then
                        pFacturaID = New ReportParameter("FacturaID", 设置项.F3_Txt & F3.Text)
                    ElseIf F2.Text.Length > 0 Then
                        pFacturaID = New ReportParameter("FacturaID", 设置项.F2_Txt & F2.Text)
                    End If
                End If
                Dim pFecha As New ReportParameter("Fecha", fecha)
                Dim pClientID As New ReportParameter("ClientID", CustomerIDTextBox.Text)
                Dim pPedidoID As New ReportParameter("PedidoID", OrderIDTextBox.Text)
                Dim pCustomerTlf As New ReportParameter("CustomerTlf", PhoneTextBox.Text)
                Dim remark As String = LabelRemark.Text
                If 设置项.OrderA4PrnFoot Then remark = 设置项.foot_txt & "     " & vbCrLf & LabelRemark.Text.Replace(vbCrLf, " ")
                If 设置项.ReportA4_withPayMode Then
                    Dim payModes As String = ""
                    If TextBoxCash.Text <> 0 Then payModes = 设置项.multi_leng_str.cash_txt & "/ "
                    If TextBoxVISA.Text <> 0 Then payModes = payModes & 设置项.multi_leng_str.pay4card_txt & "/ "
                    If TextBoxPayOthers.Text <> 0 Then payModes = payModes & 设置项.multi_leng_str.pay4others_txt & "/ "
                    If TextBoxBank.Text <> 0 Then payModes &= 设置项.multi_leng_str.pay4banco_txt
                    remark = payModes & vbCrLf & LabelRemark.Text.Replace(vbCrLf, " ")
                End If
                remark = Dto2str(remark)
                Dim pRemark As New ReportParameter("Remark", remark.Replace(vbCrLf, " "))
                Dim pCustomerCompanyName As New ReportParameter("CustomerCompanyName", CompanyNameTextBox.Text)
                Dim pCustomerAdress As New ReportParameter("CustomerAdress", AddressTextBox.Text & "  " & AddressNumberTextBox.Text)
                Dim pCustomerCitys As New ReportParameter("CustomerCitys", PostalCodeTextBox.Text & "   " & CityTextBox.Text & "    " & RegionTextBox.Text)
                Dim total As String = ModuleMain.FormatNumber_SaleDiamelBits(SubTotalTextBox.Text).ToString()
                Dim pTotal As New ReportParameter("Total", total)
                Try
                    If PayModeTextBox.Text = "Dinero." Then PayModeTextBox.Text = DORVOLIO.vb.MsSQL.GetSettings2("DSP_Cash", CStr(CInt(设置项.PrintTicketLang1) + 2), "Efectivo")
                Catch ex As Exception
                End Try
                Dim pPayMode As New ReportParameter("PayMode", PayModeTextBox.Text)
                Dim cTaxNo As String = TaxNumberTextBox.Text
                Try
                    If LabelTaxNo2.Text.Length > 0 Then cTaxNo = TaxNumberTextBox.Text & vbCrLf & LabelTaxNo2.Text
                Catch ex As Exception
                End Try
                Dim pCTaxNo As New ReportParameter("CTaxNo", cTaxNo)
                Dim pBaseTotal As New ReportParameter("BaseTotal", TextBoxBase.Text)
                Dim pTaxTotal As New ReportParameter("TaxTotal", TextBoxTax.Text)
                If PrnFacturaIvaDetails Then
                    pBaseTotal = New ReportParameter("BaseTotal", baseIva1)
                    pTaxTotal = New ReportParameter("TaxTotal", TaxTotal1)
                End If
                Dim pAttchTax As New ReportParameter("AttchTax", TextBoxAttachTax.Text)
                Dim pAppPath As New ReportParameter("AppPath", ModuleMain.AppPath & "\Bakup\Photo\")
                Try
                    If DiscountTextBox.Text = "" Then DiscountTextBox.Text = "0"
                Catch ex As Exception
                    DiscountTextBox.Text = "0"
                End Try
                Dim pDto As New ReportParameter("Dto", DiscountTextBox.Text)
                Try
                    If DtoTotalTextBox.Text = "" Then DtoTotalTextBox.Text = "0"
                    DtoTotalTextBox.Text = CStr(-CDbl(DtoTotalTextBox.Text))
                Catch ex As Exception
                    DtoTotalTextBox.Text = "0"
                End Try
                Dim pDtoTotal As New ReportParameter("DtoTotal", DtoTotalTextBox.Text)
                Try
                    If FacturaIDTextBox.Text = "0" Then FacturaIDTextBox.Text = Nothing
                Catch ex As Exception
                End Try
                Dim pVendedor As New ReportParameter("Vendedor", EmployeTextBox.Text)
                Dim pV1981 As New ReportParameter("V1981", "False")
                If TextBoxAtttt.Text = "19811110.0000" Then pV1981 = New ReportParameter("V1981", "True")
                Dim pSaleDiamelBits As New ReportParameter("FormatNumber_SaleDiamelBits", 设置项.MainSaleDiamelBits.ToString())
                Dim pDiamelBits As New ReportParameter("DiamelBits", 设置项.DiamelBits.ToString())
                If Not 设置项.TicketCantDemil Then pDiamelBits = New ReportParameter("DiamelBits", "0")
                Try
                    Dim taxValue As Double = CDbl(TextBoxTax.Text)
                    ' A custom invoice format uses Factura2013: lang1 for language "1", else
                    ' lang<reportType> if that file exists, else the base folder. This order of
                    ' checks differs from FillALB's.
                    If 设置项.Facformat <> "00000000000000000000" Then
                        Iva_calc()
                        pBaseTotal = New ReportParameter("BaseTotal", baseIva1)
                        pTaxTotal = New ReportParameter("TaxTotal", TaxTotal1)
                        If 设置项.PrintTicketLang1 = "1" Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\lang1\Factura2013.rdlc"
                        ElseIf reportType <> 0 And My.Computer.FileSystem.FileExists(ModuleMain.AppPath & "\Order\A4-Factura\lang" & reportType & "\Factura2013.rdlc") Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\lang" & reportType & "\Factura2013.rdlc"
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura2013.rdlc"
                        End If
                    ElseIf taxValue = 0 And Not 设置项.OrdersImp2Codes Then
                        pBaseTotal = New ReportParameter("BaseTotal", TextBoxBase.Text)
                        pTaxTotal = New ReportParameter("TaxTotal", TextBoxTax.Text)
                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaIvaOut.rdlc"
                    ElseIf 设置项.Order_Customer Then
                        ' AppPath is saved before this branch and restored after it.
                        Dim savedAppPath As String = ModuleMain.AppPath
                        If 设置项.PrintTicketLang1 = "1" Then
                            Iva_calc()
                            If PrnFacturaIvaDetails Then
                                pBaseTotal = New ReportParameter("BaseTotal", baseIva1)
                                pTaxTotal = New ReportParameter("TaxTotal", TaxTotal1)
                            End If
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\ReportA4\lang1\FacturaIvaDetails.rdlc"
                        Else
                            Try
                                ' A configured custom invoice layout wins over the default
                                ' Cus\Factura layout. Any failure here falls back to the base
                                ' Factura layout.
                                If 设置项.Orders_Cus_FacturaPath.Length > 0 Then
                                    ReportViewer1.LocalReport.ReportPath = 设置项.Orders_Cus_FacturaPath
                                Else
                                    Try
                                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Cus\Factura.rdlc"
                                    Catch ex As Exception
                                        ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura.rdlc"
                                    End Try
                                End If
                            Catch ex As Exception
                                Try
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura.rdlc"
                                Catch ex2 As Exception
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura.rdlc"
                                End Try
                            End Try
                        End If
                        ModuleMain.AppPath = savedAppPath
                    ElseIf PrnFacturaIvaDetails Then
                        Iva_calc()
                        pBaseTotal = New ReportParameter("BaseTotal", baseIva1)
                        pTaxTotal = New ReportParameter("TaxTotal", TaxTotal1)
                        If TaxIncludeCheckBox.Checked Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaIvaDetails.rdlc"
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\IvaNoInc\FacturaIvaDetails.rdlc"
                        End If
                    ElseIf 设置项.OrdersImp2Codes Then
                        ' Barcode invoices: zero tax uses the exempt variant, tax-included uses
                        ' one of two barcode layouts depending on a further flag, and tax-excluded
                        ' uses the IvaNoInc variant.
                        Dim taxImp2 As Double = CDbl(TextBoxTax.Text)
                        If taxImp2 = 0 Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcodeIvaOut.rdlc"
                        ElseIf TaxIncludeCheckBox.Checked Then
                            If 设置项.OrdersFacturaCobocalleja Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcodeCobo.rdlc"
                            Else
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcode.rdlc"
                            End If
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcodeIvaNoInc.rdlc"
                        End If
                    ElseIf 设置项.PuchaseInputPreBarcode Then
                        If TaxIncludeCheckBox.Checked Then
                            ' apo, set in Reload from ScalarQuery, selects the 2.1 variant of the
                            ' barcode layout.
                            If apo Then
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcode2.1.rdlc"
                            Else
                                ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcode2.rdlc"
                            End If
                        Else
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\BarCode\FacturaWithBarcode2IvaNoInc.rdlc"
                        End If
                    Else
                        ' Default invoice: zero tax is exempt. Otherwise the tax-included flag
                        ' picks a folder, and the unit and discount flags pick the file within it.
                        Dim taxOther As Double = CDbl(TextBoxTax.Text)
                        If taxOther = 0 Then
                            ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaIvaOut.rdlc"
                        Else
                            If TaxIncludeCheckBox.Checked Then
                                If 设置项.OrdersFacturaCobocalleja Then
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\FacturaCoboCalleja.rdlc"
                                ElseIf 设置项.DoubleUnits Or 设置项.Use3Units Then
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura2Unis.rdlc"
                                Else
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura.rdlc"
                                End If
                            Else
                                If 设置项.DoubleUnits Or 设置项.Use3Units Then
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\IvaNoInc\Factura2Unis.rdlc"
                                ElseIf 设置项.OrdersDtoDto2 Then
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\IvaNoInc\FacturaIvaNoIncDtoDto.rdlc"
                                Else
                                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\IvaNoInc\FacturaIvaNoInc.rdlc"
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ReportViewer1.LocalReport.ReportPath = ModuleMain.AppPath & "\Order\A4-Factura\Factura.rdlc"
                End Try
                Me.Text = "打印预览.n    Path:" & ReportViewer1.LocalReport.ReportPath.Replace(ModuleMain.AppPath, "\")
                ReportPath = ReportViewer1.LocalReport.ReportPath
                Try
                    ' A custom format sends the fullest parameter list, including the format
                    ' string and the tax-type label.
                    If 设置项.Facformat <> "00000000000000000000" Then
                        Try
                            Dim fmt As String = 设置项.Facformat.ToString()
                            Dim pAlbformat As New ReportParameter("Albformat", fmt)
                            Dim taxFac As Double = CDbl(TextBoxTax.Text)
                            If taxFac = 0 Then
                                Try
                                    ' With zero tax, the character at index 19 of the format
                                    ' becomes "1" and everything after it is kept. Example: a
                                    ' 22-character format ending "AB" keeps its first 19
                                    ' characters, then "1", then "AB".
                                    fmt = fmt.Substring(0, 19) & "1" & If(fmt.Length > 20, fmt.Substring(20, 20 - fmt.Length), "")
                                Catch ex As Exception
                                    fmt = fmt.Substring(0, 19) & "1" & If(fmt.Length > 20, fmt.Substring(20, fmt.Length - 20), "")
                                End Try
                            End If
                            pAlbformat = New ReportParameter("Albformat", fmt)
                            Dim taxType As String = TextBoxTaxType.Text
                            Try
                                ' Numeric tax-type codes become text labels, for example 21
                                ' becomes "iva/req". Codes not listed, and non-numeric text, are
                                ' sent unchanged.
                                If DORVOLIO.Core.Tools.IsNumeric(taxType) Then
                                    Select Case CInt(taxType)
                                        Case 0
                                            TextBoxTaxType.Text = "no-calc"
                                        Case 1
                                            TextBoxTaxType.Text = "ivanoinc"
                                        Case 11
                                            TextBoxTaxType.Text = "ivanoinc/req"
                                        Case 12
                                            TextBoxTaxType.Text = "ivanoinc/reqinc"
                                        Case 2
                                            TextBoxTaxType.Text = "iva"
                                        Case 21
                                            TextBoxTaxType.Text = "iva/req"
                                        Case 22
                                            TextBoxTaxType.Text = "iva/reqinc"
                                        Case 3
                                            TextBoxTaxType.Text = "isla"
                                        Case 4
                                            TextBoxTaxType.Text = "exp"
                                    End Select
                                End If
                            Catch ex As Exception
                            End Try
                            Dim pTaxType As New ReportParameter("TaxType", TextBoxTaxType.Text)
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pVendedor, pBaseTotal, pTaxTotal, pAttchTax, pSaleDiamelBits, pDiamelBits, pV1981, pAlbformat, pTaxType})
                        Catch ex As Exception
                            My.Forms.FormOuput.Show()
                            My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                        End Try
                    ElseIf PrnFacturaIvaDetails Then
                        Try
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax, pSaleDiamelBits, pDiamelBits, pV1981})
                        Catch ex As Exception
                            My.Forms.FormOuput.Show()
                            My.Forms.FormOuput.config_log("生成输出A4报表错误[PrnFacturaIvaDetails]：" & ex.Message, True)
                        End Try
                    ElseIf 设置项.orders_PicCol_show Then
                        Try
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax})
                        Catch ex As Exception
                        End Try
                    Else
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax, pSaleDiamelBits, pDiamelBits})
                    End If
                Catch ex As Exception
                    ' Fallback lists, from longest to shortest, for layouts that lack some
                    ' parameters. Only the last failure is reported.
                    Try
                        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal, pBaseTotal, pTaxTotal, pAttchTax})
                    Catch ex2 As Exception
                        Try
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {pName1, pName2, pTaxNO, pAdress, pPostcode, pTlf, pFax, pAlbaranID, pFacturaID, pPedidoID, pFecha, pClientID, pCustomerTlf, pRemark, pCustomerCompanyName, pCustomerAdress, pCustomerCitys, pTotal, pPayMode, pCTaxNo, pDto, pDtoTotal})
                        Catch ex3 As Exception
                            My.Forms.FormOuput.Show()
                            My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                        End Try
                    End Try
                End Try
            Catch ex As Exception
                My.Forms.FormOuput.Show()
                My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
            End Try
        End Sub

        ''' <summary>
        ''' Render callback. It creates one file for each page or stream the renderer asks for, in
        ''' the temp folder. The name holds the stream name, order id, today's date and the current
        ''' ticks. Each stream is added to m_streams in order, so its index matches the page number.
        ''' </summary>
        Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
            Dim stream As Stream = New FileStream(ModuleMain.AppTempPath & "\temp\" & name & "-" & OrderIDTextBox.Text & "-" & Today.Year & Today.Month & Today.Day & Now.Ticks & "." & fileNameExtension, FileMode.Create)
            m_streams.Add(stream)
            Return stream
        End Function

        ''' <summary>
        ''' Renders the current report as EMF images at the configured page size and margins, one
        ''' stream per page, for Print. Streams from an earlier render are closed first, so each
        ''' copy starts from a new list.
        ''' </summary>
        Private Sub Export(ByVal ReportViewer As Microsoft.Reporting.WinForms.ReportViewer)
            Dim deviceInfo As String = "<DeviceInfo>  <OutputFormat>EMF</OutputFormat>  <PageWidth>" & 设置项.PageWidth & "cm</PageWidth>  <PageHeight>" & 设置项.PageHeight & "cm</PageHeight>  <MarginTop>" & 设置项.MarginTop & "cm</MarginTop>  <MarginLeft>" & 设置项.MarginLeft & "cm</MarginLeft>  <MarginRight>" & 设置项.MarginRight & "cm</MarginRight>  <MarginBottom>" & 设置项.MarginBottom & "cm</MarginBottom></DeviceInfo>"
            Dim warnings As Warning() = Nothing
            ' Culture-formatted Single values may use a decimal comma. Replacing commas with dots
            ' turns, for example, "21,5cm" into "21.5cm" in the device info.
            Dim deviceInfoFixed As String = deviceInfo.Replace(",", ".")
            If m_streams IsNot Nothing Then
                For Each oldStream As Stream In m_streams
                    oldStream.Close()
                Next
            End If
            m_streams = New List(Of Stream)()
            ReportViewer.LocalReport.Render("Image", deviceInfoFixed, AddressOf CreateStream, warnings)
            ' The renderer leaves each stream at its end. Rewinding lets PrintPage read each
            ' Metafile from the start.
            For Each stream As Stream In m_streams
                stream.Position = 0
            Next
        End Sub

        ''' <summary>
        ''' Draws the current EMF page across the whole printed page and advances the index.
        ''' Printing stops once every stream in m_streams has been drawn.
        ''' </summary>
        Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
            Using pageImage As New Metafile(m_streams(m_currentPageIndex))
                ev.Graphics.DrawImage(pageImage, ev.PageBounds)
            End Using
            m_currentPageIndex += 1
            ' Example: with 3 streams, HasMorePages stays true after pages 0 and 1 and becomes
            ' false after page 2.
            ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
        End Sub

        ''' <summary>
        ''' Sends the rendered pages to the printer named in 设置项.PrinterCookName. An unknown printer
        ''' only writes a console message, and printing errors go to the output window.
        ''' </summary>
        Private Sub Print()
            Dim printerName As String = 设置项.PrinterCookName
            If m_streams Is Nothing Or m_streams.Count = 0 Then
                Return
            End If
            Dim printDoc As New PrintDocument()
            printDoc.PrinterSettings.PrinterName = printerName
            If Not printDoc.PrinterSettings.IsValid Then
                Dim msg As String = String.Format("Can't find printer ""{0}"".", printerName)
                Console.WriteLine(msg)
            Else
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                Try
                    printDoc.Print()
                Catch ex As Exception
                    My.Forms.FormOuput.Show()
                    My.Forms.FormOuput.config_log("生成输出A4报表错误：" & ex.Message, True)
                End Try
            End If
        End Sub

        ''' <summary>
        ''' Prints AlbaranP copies for a delivery note or FacturaP copies for an invoice. Each copy
        ''' renders the report again and resets the page index before printing. Any failure ends the
        ''' loop early without a message, and the form then closes, or the process ends when
        ''' AutoClose is set.
        ''' </summary>
        Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
            Try
                If Not My.Computer.FileSystem.DirectoryExists(ModuleMain.AppTempPath & "\temp") Then My.Computer.FileSystem.CreateDirectory(ModuleMain.AppTempPath & "\temp")
            Catch ex As Exception
            End Try
            Try
                If FacturaIDTextBox.Text = Nothing Then
                    Dim subTotal As Double = CDbl(SubTotalTextBox.Text)
                    For i As Integer = 1 To 设置项.AlbaranP
                        Export(ReportViewer1)
                        m_currentPageIndex = 0
                        Print()
                    Next
                Else
                    For i As Integer = 1 To 设置项.FacturaP
                        Export(ReportViewer1)
                        m_currentPageIndex = 0
                        Print()
                    Next
                End If
            Catch ex As Exception
            End Try
            If 设置项.AutoClose Then End
            Close()
        End Sub

        ''' <summary>
        ''' Reads Dto2 from the order's fjson and appends it to the given remark, and also prefixes
        ''' it to LabelRemark. A missing or non-numeric value is shown as 0. Example: Dto2 "5" turns
        ''' remark "X" into "X   Dto2:5" and LabelRemark "X" into "Dto2:5   X".
        ''' </summary>
        Private Function Dto2str(ByVal Remark As String) As String
            Dim dto2 As String = DORVOLIO.vb.MsSQL.SQL_quiry1("SELECT   dbo.fn_parsejson(fjson, N'Dto2') AS Expr1 FROM Orders WHERE (dbo.fn_parsejson(fjson, N'Dto2') IS NOT NULL) and [OrderID] =" & Prn_OrderID, False, False)
            If DORVOLIO.Core.Tools.IsNumeric(dto2) Then
                Remark = Remark & "   Dto2:" & dto2
                LabelRemark.Text = "Dto2:" & dto2 & "   " & LabelRemark.Text
            Else
                Remark = Remark & "   Dto2:" & 0
                LabelRemark.Text = "Dto2:" & 0 & "   " & LabelRemark.Text
            End If
            Return Remark
        End Function

    End Class

#Region "对象"

    ''' <summary>
    ''' Test helpers that open report forms for several order ids on separate threads.
    ''' </summary>
    Class 测试
        ''' <summary>
        ''' Opens one form for the given order id, with the PDF flag taken from 设置项. The log line
        ''' shows the id minus 4. On any exception it waits 300 ms and calls itself again with the
        ''' same id.
        ''' </summary>
        Public Shared Sub 打印A4_输出PDF(ByVal arr1 As String)

            Try
                Console.WriteLine(String.Format("{0}: Task {1} started", Now.ToString, arr1 - 4))
                Dim q As New 打印大票
                q.Prn_OrderID = arr1
                q.输出PDF = 设置项.输出PDF
                q.Show()
                Console.WriteLine(String.Format("{0}: Task {1} finished", Now.ToString, arr1 - 4))
            Catch ex As Exception
                Console.WriteLine(String.Format("{0}: Task {1} err : {2}", Now.ToString, arr1 - 4, ex.Message))
                Thread.Sleep(300)
                打印A4_输出PDF(arr1)
            End Try
        End Sub
        ''' <summary>
        ''' Starts one background thread for each id from 5 to 15 inclusive (11 threads). Each
        ''' thread calls 打印A4_输出PDF with its number as the order id. Background threads do not keep
        ''' the process alive once the main thread exits.
        ''' </summary>
        Public Shared Sub g()
            ThreadPool.SetMinThreads(3, 3)
            ThreadPool.SetMaxThreads(6, 6)
            For i As Integer = 5 To 15
                Dim thr As New Thread(AddressOf 打印A4_输出PDF)
                thr.IsBackground = True
                thr.Start(i)
            Next
        End Sub
    End Class

#End Region


End Class
