Imports System.Data.SqlClient

Namespace tienda_Sql
' The module's shared values and small helpers that the forms name and no file of the program held:
' the order or purchase a form hands to the next one, the purchase entry's stock lists, the print
' flags and the number formats of the sale and the ticket.
Partial Module ModuleMain
    ''' <summary>The sale (OrderID) that the next FormOrders loads; 0 opens a new one.</summary>
    Friend Load_Order_ID As Integer

    ''' <summary>The purchase (PurchaseOrderID) that the next purchase form loads; 0 opens a new one.</summary>
    Friend Load_Purcharse_ID As Integer

    ''' <summary>The delivery note (AlbaranID) of the sale that FormSplitOrdersBySup splits (0: none).</summary>
    Friend Load_Alb_ID As Integer

    ''' <summary>The sale whose lines FormSplitOrdersBySup splits by supplier (0: none).</summary>
    Friend SplitOrdersBySupOrder_ID As Integer

    ''' <summary>The delivery note of the purchase that FormSplitPucharseBySup splits (0: none, the purchase id is used).</summary>
    Friend Load_Purcharse_Alb_ID As Integer

    ''' <summary>
    ''' The purchase entry's stock updates: PidI holds the barcodes, PidC the quantities, PidCount how
    ''' many of them are filled.
    ''' </summary>
    Friend PidCount As Integer
    Friend PidI() As String = {}
    Friend PidC() As Object = {}
    Friend PidJSON() As Object = {}

    ''' <summary>The problems met by the product import, shown in FormErr when it ends.</summary>
    Friend ErrsBuilder As New Text.StringBuilder

    ''' <summary>The order number printed as a barcode on the ticket ("" prints none).</summary>
    Friend barcodeNo As String = ""

    ''' <summary>The order number printed as a barcode at the foot of the ticket.</summary>
    Friend barcodeFoot As String = ""

    ''' <summary>
    ''' The customer number that FormClienteInfo shows; the form puts the customer's details in its
    ''' place for the caller to print.
    ''' </summary>
    Friend CustomerInfoID As String = ""

    ''' <summary>The supplier chosen in the purchase entry (its SupplierIDComboBox).</summary>
    Friend SupplierInfoID As Object

    ''' <summary>The parking card of the sale (ClassParking), "" when none.</summary>
    Friend Public_ParkingCard As String = ""

    ''' <summary>True while the second screen (FormDSP2monitor) is open.</summary>
    Friend FormDSP2monitor_runing As Boolean

    ''' <summary>True while a ticket goes to the OPOS printer; the next one waits.</summary>
    Friend IsOPOSPrinting As Boolean

    ''' <summary>True while the branch server (PUNTOServer) answers the VIP card queries.</summary>
    Friend VIP_puntoserver_online As Boolean

    ''' <summary>How many times the save of the sale has been tried again.</summary>
    Friend RetryTimes As Integer

    ''' <summary>A remark that the remote order forms leave for the next sale to add and show.</summary>
    Friend ordersremark As String = ""

    ''' <summary>The VIP card (Customers.VIPID) of the sale's customer; Nothing when the sale has none.</summary>
    Friend VIPID As String

    ''' <summary>True while a report is printed to be sent as PDF (the automatic mails and the sale's export).</summary>
    Friend PublicReportAutoExpPDF As Boolean

    ''' <summary>True while the sale window works on an order; the remote transfer waits for it.</summary>
    Friend ordersIsRun As Boolean

    ''' <summary>This machine's key (GetHWFingerPrinter), printed on the printer's test page.</summary>
    Friend ReadOnly Property HWFingerPrinterKey As String
        Get
            Return GetHWFingerPrinter()
        End Get
    End Property

    ''' <summary>The web app's customers carry their tax number (setting appWithTaxNO of the database).</summary>
    Friend Property appWithTaxNO As Boolean
        Get
            Return GetSettings("appWithTaxNO") = "True"
        End Get
        Set(value As Boolean)
            SetSettings("appWithTaxNO", value.ToString(), "VIP+税号")
        End Set
    End Property

    ''' <summary>Without the month report right (当前用户.ReportMonth) a date can go back seven days only.</summary>
    Friend Sub 日期控件非月报表权限只显示7天(ByVal picker As DateTimePicker)
        If Not 当前用户.ReportMonth Then picker.MinDate = Today.AddDays(-7)
    End Sub

    ''' <summary>The start and end pickers of a report: without the month report right only the last eight days, up to today.</summary>
    Friend Function DateTimePicker1(ByVal DateTimePickerMonthF As DateTimePicker) As DateTimePicker
        If Not 当前用户.ReportMonth Then
            DateTimePickerMonthF.MinDate = Today.AddDays(-7)
            DateTimePickerMonthF.MaxDate = Today
        End If
        Return DateTimePickerMonthF
    End Function

    Friend Function DateTimePicker2(ByVal DateTimePickerMonthF_end As DateTimePicker) As DateTimePicker
        Return DateTimePicker1(DateTimePickerMonthF_end)
    End Function

    ''' <summary>The search text the sale hands to the clothes pick (FormRopaPopSelect).</summary>
    Friend FormProduct_TextBoxFind_Text As String

    ''' <summary>Reads the barcode reader on the serial port (StartBarcodeFromSerialPort) on its own thread, barcodeLoop4.</summary>
    Friend Sub StartBarcodeFromSerialPortT()
        barcodeLoop4 = New Threading.Thread(AddressOf StartBarcodeFromSerialPort) With {.IsBackground = True}
        barcodeLoop4.Start()
    End Sub

    ''' <summary>date1 on the start picker, or its MinDate when date1 is earlier; returns the value set.</summary>
    Friend Function DateTimePickerMin(ByVal DateTimePickerMonthF As DateTimePicker, ByVal date1 As Date) As Date
        DateTimePickerMonthF.Value = If(date1 <= DateTimePickerMonthF.MinDate, DateTimePickerMonthF.MinDate, date1)
        Return DateTimePickerMonthF.Value
    End Function

    ''' <summary>date1 on the end picker when it lies in its range, else its MaxDate; returns the value set.</summary>
    Friend Function DateTimePickerMax(ByVal DateTimePickerMonthF_end As DateTimePicker, ByVal date1 As Date) As Date
        DateTimePickerMonthF_end.Value = If(date1 >= DateTimePickerMonthF_end.MinDate AndAlso date1 <= DateTimePickerMonthF_end.MaxDate, date1, DateTimePickerMonthF_end.MaxDate)
        Return DateTimePickerMonthF_end.Value
    End Function

    ''' <summary>
    ''' A toast as the program's message bus ("总线消息") carries it from any thread to the main menu,
    ''' which shows it (ShowToastInvoke): the text, the form it belongs to, its kind and how long it stays.
    ''' </summary>
    Friend Class OptionToast
        Public Property Message As String
        Public Property form As Form
        Public Property alertType As Rookie.Component.AlertType
        Public Property duration As Rookie.Component.AlertDuration

        Public Sub New(message As String, Optional form As Form = Nothing, Optional alertType As Rookie.Component.AlertType = Rookie.Component.AlertType.Default, Optional duration As Rookie.Component.AlertDuration = Rookie.Component.AlertDuration.Default)
            Me.Message = message
            Me.form = form
            Me.alertType = alertType
            Me.duration = duration
        End Sub
    End Class

    ''' <summary>The employee who logged in (当前用户), as the logs write him.</summary>
    Friend ReadOnly Property EmployeID As String
        Get
            Return CStr(当前用户.EmployeeID)
        End Get
    End Property

    ''' <summary>
    ''' The mark of a reprinted ticket, kept in the database's settings (TransString): "auto" prints
    ''' the language's duplicate text, "." a blank line, other text as it is, "" nothing.
    ''' </summary>
    Friend ReadOnly Property Ticket_dublicadotxt As String
        Get
            Try
                Return GetSettings("Ticket_dublicadotxt")
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The text without the line breaks and tabs that would break the SQL and the tab-separated
    ''' lists it goes into (product names, the customer's details on a web order), trimmed.
    ''' </summary>
    Friend Function ReplaceStringSQL(ByVal text As String) As String
        If text Is Nothing Then Return ""
        Return text.Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ").Trim()
    End Function

    ''' <summary>The branch server (PUNTOServer) as a connection string ("ERROR" when it has none).</summary>
    Friend Function ConnectionString_Punto() As String
        Return 远程Punto主机().连接字符串
    End Function

    ''' <summary>A purchase amount with as many decimals as the MainDiamelBits setting asks for.</summary>
    Friend Function FormatNumber_BuyDiamelBits(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), CInt(My.Settings.MainDiamelBits))
    End Function

    ''' <summary>An amount of the printed ticket (FormOrders_Style2's ticket) with MainDiamelBits decimals.</summary>
    Friend Function FormatNumber_BuyDalriNex(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), CInt(My.Settings.MainDiamelBits))
    End Function

    ''' <summary>A total of the ticket with as many decimals as MainSaleTitcktTotalDiamelBits asks for.</summary>
    Friend Function FormatNumber_SaleTitcktTotalDiamelBits(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), CInt(My.Settings.MainSaleTitcktTotalDiamelBits))
    End Function

    ''' <summary>A number with two decimals.</summary>
    Friend Function FormatNumber_SaleDiamelBits2(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), 2)
    End Function

    ''' <summary>Visual Basic's IsNumeric, in the module so that the two-argument form below stands beside it.</summary>
    Friend Function IsNumeric(ByVal value As Object) As Boolean
        Return Information.IsNumeric(value)
    End Function

    ''' <summary>The number test in the form the purchase and sale code call it (DORVOLIO.Tools.IsNumeric).</summary>
    Friend Function IsNumeric(ByVal value As Object, ByVal flag As Boolean) As Boolean
        Return DORVOLIO.Tools.IsNumeric(value, flag)
    End Function

    ''' <summary>Today's date as products keep it in ProductName3 (DORVOLIO.Tools.NowDate).</summary>
    Friend Function NowDate() As String
        Return DORVOLIO.Tools.NowDate()
    End Function

    ''' <summary>原生数据: rows as they are stored, in a plain read-only grid (the sale's and the purchase's menus).</summary>
    Friend Sub 原生数据(标题 As String, 数据 As Object)
        Dim f As New Form With {.Text = 标题, .Size = New Size(900, 500)}
        f.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = 数据, .ReadOnly = True, .AllowUserToAddRows = False})
        f.Show()
    End Sub

    ''' <summary>The picture in the file, without holding the file (DORVOLIO.Tools.FileToImage).</summary>
    Friend Function FileToImage(ByVal path As String) As Image
        Return DORVOLIO.Tools.FileToImage(path)
    End Function

    ''' <summary>The MD5 of the file as hex text (DORVOLIO.Tools.GetFileMd5Hash).</summary>
    Friend Function GetFileMd5Hash(ByVal path As String) As String
        Return DORVOLIO.Tools.GetFileMd5Hash(path)
    End Function

    ''' <summary>The rows of a query on the program's database (DORVOLIO.vb.MsSQL.GetData); Nothing when it fails.</summary>
    Friend Function GetData(ByVal sql As String, Optional ByVal 显示错误 As Boolean = False) As DataTable
        UseConPublicInMsSQL()
        Return DORVOLIO.vb.MsSQL.GetData(sql, 显示错误)
    End Function

    ''' <summary>The product's picture (Products.Image) as bytes; Nothing when it has none.</summary>
    Friend Function SQL_quiryIMG(ByVal productID As Object) As Object
        Using con As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("SELECT [Image] FROM Products WHERE ProductID = @ProductID", con)
            cmd.Parameters.AddWithValue("@ProductID", CInt(productID))
            con.Open()
            Dim result = cmd.ExecuteScalar()
            Return If(result Is DBNull.Value, Nothing, result)
        End Using
    End Function
End Module
End Namespace
