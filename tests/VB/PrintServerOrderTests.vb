Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports DORVOLIO
Imports DORVOLIO.vb
Imports Newtonsoft.Json

' 020's print server on the program's schema (Data/jalvitia.sql) in the SQL Server stand-in: an invoice printed as
' tienda_Sql.exe launches it (its settings, then 打印) comes out as a PDF with its lines, remark and totals; the
' tray's 钱箱 pulses the drawer on the settings' printer, and after 中文 the queued invoice prints the Chinese names.
Public Class PrintServerOrderTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn
    Private Shared 已建 As Boolean
    Private Shared ReadOnly Pdf As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_PDF\Factura_9.pdf"

    Public Sub New(ByVal server As SqlServerStandIn)
        _server = server
        Using con As New SqlConnection(server.ConnectionString("jalvitia"))
            con.Open()
            If 已建 Then Return
            已建 = True
            Call New SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
            ' TaskList is made by the program's upgrade at its start.
            Call New SqlCommand("CREATE TABLE TaskList (ID int IDENTITY(1,1) PRIMARY KEY, Code nvarchar(20), Task nvarchar(100));" &
                "INSERT INTO Customers (CustomerID, CompanyName, Phone, TaxNumber) VALUES (12, N'Bazar Sol', N'910000000', N'B00000000');" &
                "INSERT INTO Orders (OrderID, CustomerID, EmployeeID, OrderDate, RequiredDate, FacturaID, AlbaranID, SubTotal, PayMode, Status, TaxInclude, Remark, Cash, VISA, PayOthers, Bank, PriceBase, TaxType, AttachTax, Discount, ShipName, ValueAddTax, TaxC) " &
                "VALUES (7401, 12, 1, '2026-12-14', '2026-12-14', 9, 88, 13.07, N'VISA', N'已结账', 1, N'pedido de prueba', 0, 13.07, 0, 0, 10.8, 0, 0, 0, N'0', 0, 2.27);" &
                "INSERT INTO [Order Details] (OrderID, ProductID, UserCode, ProductName, ProductName2, UnitPrice, Quantity, Discount, Tax, TaxC, PriceBase, PriceIncTax) VALUES " &
                "(7401, 1, N'A-1', N'Taza', N'ChaBei', 2.95, 2, 0, 21, 0.51, 2.44, 2.95), (7401, 2, N'A-2', N'Plato', N'PanZi', 1.99, 4, 10, 21, 0.31, 1.48, 1.79)", con).ExecuteNonQuery()
        End Using
    End Sub

    ' The settings tienda_Sql.exe hands over (its defaults), for the invoice 7401 as a PDF on the given printer.
    Private Function 设置(ByVal printer As String) As String
        Dim s As New Dictionary(Of String, String)
        For Each k In "DetailsTicketSQL F3_Txt F2_Txt CompanyName2 Adress Region Fax foot_txt foot_txt2 foot_txt3 Orders_Cus_FacturaPath AutoExpPDFFilename".Split(" "c) : s(k) = "" : Next
        For Each k In ("OrderUseBarCode UseEmployyeComisionWithBase OrderOrderByLast2Codes OrderOrderByLastCode OrderA4_NoSort PRINT_PREVIEW Use3SerialFacturaID OrderA4PrnFoot ReportA4_withPayMode A4withClientContactName " &
                "TicketCantDemil A4AlbarabPrintHead Order_Customer orders_PicCol_show OrdersDtoDto2 OrdersImp2Codes PuchaseInputPreBarcode Use3Units DoubleUnits OrderPeditoCONiva DebugDispSQL OrdersFacturaCobocalleja PVS AutoClose FormOrders_CheckBoxFac_Checked").Split(" "c) : s(k) = "False" : Next
        For Each kv In {"Facformat=00000000009022200000", "Albformat=0000000000902220000010", "OrderPrnById=True", "OrderSaveTime=True", "CompanyName=TIENDA", "CIF_text=CIF:", "TaxNo=B1", "City=Madrid", "PostalCode=28001", "Phone=910",
                        "DateFormat=0", "PrintTicketLang1=0", "MainSaleDiamelBits=2", "DiamelBits=2", "PageWidth=21", "PageHeight=29.7", "MarginTop=1", "MarginLeft=0.5", "MarginRight=0.5", "MarginBottom=0.5", "AlbaranP=1", "FacturaP=1", "Prn_OrderID=7401", "PDF=True"}
            s(kv.Split("="c)(0)) = kv.Split("="c)(1)
        Next
        s("PrinterCookName") = printer
        s("ConnectionString") = _server.ConnectionString("jalvitia")
        Return JsonConvert.SerializeObject(s)
    End Function

    <Fact>
    Public Sub TheInvoiceAsTiendaSqlLaunchesItPrintsItsLinesRemarkAndTotals()
        Try
            Assert.Equal("", 手撸控件.获取设置(设置("none")))
            手撸控件.打印()
            Dim text = File.ReadAllText(Pdf)
            Assert.Contains("Total: 13.07", text)
            Assert.Contains("Remark: pedido de prueba   Dto2:0", text)
            Assert.Contains("| Taza |", text)
            Assert.Contains("| Plato |", text)
        Finally
            File.Delete(Pdf)
            DORVOLIO.My.MySettings.Default.cfgs = ""
            DORVOLIO.My.MySettings.Default.Save()
        End Try
    End Sub

    ' 重打 prints again the order of the configuration the tray was given, not a fixed demo one.
    <Fact>
    Public Sub TheReprintPrintsTheOrderOfTheGivenConfigurationOnItsDatabase()
        Try
            手撸控件.获取设置(设置("none"))
            Using f As New FormExtFuns()
                f.Show()
                f.btnReprint.PerformClick()
                Dim until = Now.AddSeconds(30)
                While Now < until AndAlso Not File.Exists(Pdf)
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                Threading.Thread.Sleep(500)
            End Using
            Assert.Contains("Total: 13.07", File.ReadAllText(Pdf))
        Finally
            File.Delete(Pdf)
            DORVOLIO.My.MySettings.Default.cfgs = ""
            DORVOLIO.My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub TheTrayOpensTheDrawerAndPrintsTheChineseNamesAfter中文()
        ' The drawer's printer on a port the printer code reads (a 16-bit signed number).
        Dim drawer As TcpListener = Nothing
        For port = 9170 To 9270
            Try
                drawer = New TcpListener(IPAddress.Loopback, port)
                drawer.Start()
                Exit For
            Catch ex As SocketException
            End Try
        Next
        Try
            手撸控件.获取设置(设置("127.0.0.1:" & CType(drawer.LocalEndpoint, IPEndPoint).Port))
            Using f As New FormExtFuns()
                f.Show()
                f.btnCajon2.PerformClick()
                Dim accept = drawer.AcceptTcpClientAsync()
                Assert.True(accept.Wait(10000))
                Using c = accept.Result, r As New BinaryReader(c.GetStream())
                    Assert.Equal({27, 112}, r.ReadBytes(2).Select(Function(b) CInt(b)).ToArray())
                End Using
                f.btnCHN2.PerformClick()
                MsSQL.SQL_quiry1("INSERT INTO TaskList (Task) VALUES (N'print=7401')")
                f.CheckBoxPDF.Checked = True
                f.打印服务器ToolStripMenuItem.PerformClick()
                Dim until = Now.AddSeconds(60)
                While Now < until AndAlso Not File.Exists(Pdf)
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                Threading.Thread.Sleep(500)
            End Using
            Dim text = File.ReadAllText(Pdf)
            Assert.Contains("| ChaBei |", text)
            Assert.DoesNotContain("| Taza |", text)
        Finally
            drawer.Stop()
            File.Delete(Pdf)
            DORVOLIO.My.MySettings.Default.cfgs = ""
            DORVOLIO.My.MySettings.Default.Save()
        End Try
    End Sub
End Class
