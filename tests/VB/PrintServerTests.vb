Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports DORVOLIO
Imports DORVOLIO.vb

' 020's print server on the SQL Server stand-in (stubs/SqlServer, started here on a free port): the order
' 027 queues as a TaskList row is taken by the poller, printed through the A4 form and its row marked done.
Public Class PrintServerTests
    <Fact>
    Public Sub QueuedPrintRowIsPrintedAndMarkedDone()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim data = Path.Combine(Path.GetTempPath(), "printsrv-vb-" & port)
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "stubs", "SqlServer", "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        Dim start = Process.Start(New ProcessStartInfo("bash", $"""{root}/stubs/SqlServer/start.sh"" {port} ""{data}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim pid = CInt(start.StandardOutput.ReadToEnd().Trim())
        start.WaitForExit()
        Dim pages = Path.Combine(ModuleMain.AppTempPath.Replace("\", "/"), "temp")
        Try
            Dim conn = $"Data Source=127.0.0.1,{port};Initial Catalog=jalvitia;User ID=sa;Password="
            For Each stmt In {"CREATE TABLE Customers (CustomerID int PRIMARY KEY, CompanyName nvarchar(100), ContactName nvarchar(100), Address nvarchar(100), AddressNumber nvarchar(20), PostalCode nvarchar(20), City nvarchar(50), Region nvarchar(50), Phone nvarchar(30), TaxNumber nvarchar(30), TaxNumber2 nvarchar(30), fjson nvarchar(max))",
                             "CREATE TABLE Orders (OrderID int PRIMARY KEY, CustomerID int, EmployeeID int, OrderDate datetime, RequiredDate datetime, FacturaID int, FacturaID2 int, FacturaID3 int, AlbaranID int, SubTotal money, PayMode nvarchar(20), Status int, TaxInclude bit, Remark nvarchar(200), Cash money, VISA money, PayOthers money, Bank money, PriceBase money, TaxType int, AttachTax money, Discount float, ShipName nvarchar(50), ValueAddTax money, TaxC money, ETotal money, ECTotal money, fjson nvarchar(max))",
                             "CREATE TABLE [Order Details] (ID int IDENTITY(1,1) PRIMARY KEY, OrderID int, ProductID int, BarCode nvarchar(30), UserCode nvarchar(30), ProductName nvarchar(100), ProductName2 nvarchar(100), UnitPrice money, QuantityPerUnit int, QuantityPerUnit2nd int, Discount float, Quantity decimal(18, 3), Tax real, PriceIncTax money, PriceBase money, TaxC money, DiscountedPrice float, EDiscount float, EC money)",
                             "CREATE TABLE TaskList (ID int IDENTITY(1,1) PRIMARY KEY, Code nvarchar(20), Task nvarchar(100))",
                             "CREATE TABLE Sys_log_All (ID int IDENTITY(1,1) PRIMARY KEY, OrderID int, Employye nvarchar(max), SubTotal money, OrderDate datetime)",
                             "CREATE TABLE Config (EmployeeID nvarchar(20), UserID nvarchar(50))",
                             "INSERT INTO Customers (CustomerID, CompanyName, City, Phone, TaxNumber) VALUES (12, N'Bazar Sol', N'Madrid', N'910000000', N'B00000000')",
                             "INSERT INTO Orders (OrderID, CustomerID, EmployeeID, OrderDate, RequiredDate, AlbaranID, SubTotal, PayMode, Status, TaxInclude, Cash, VISA, PayOthers, Bank, PriceBase, TaxType, Discount, ShipName, TaxC) VALUES (7301, 12, 1, '2024-05-02', '2024-05-02', 88, 30.5, N'VISA', 1, 1, 0, 30.5, 0, 0, 25.21, 0, 0, N'0', 5.29)",
                             "INSERT INTO [Order Details] (OrderID, ProductID, BarCode, UserCode, ProductName, UnitPrice, QuantityPerUnit, QuantityPerUnit2nd, Discount, Quantity, Tax, PriceIncTax, PriceBase, TaxC) VALUES (7301, 5, N'8400000000017', N'A-17', N'Taza 茶杯', 3.05, 1, 1, 0, 10, 21, 3.05, 2.52, 0.53)",
                             "INSERT INTO Config (EmployeeID, UserID) VALUES (N'1', N'ana')",
                             "INSERT INTO TaskList (Task) VALUES (N'print=7301')"}
                Using con As New SqlConnection(conn), cmd As New SqlCommand(stmt, con)
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
            Next
            ' the settings 027 hands over (printing to a printer this machine lacks, no preview, no PDF)
            Assert.Equal("", 手撸控件.获取设置("{""AutoClose"":""False"",""DetailsTicketSQL"":"""",""Facformat"":""00000100009022200100010"",""Albformat"":""00000010009022200000030"",""OrderUseBarCode"":""False"",""UseEmployyeComisionWithBase"":""False"",""OrderOrderByLast2Codes"":""False"",""OrderOrderByLastCode"":""False"",""OrderPrnById"":""True"",""OrderA4_NoSort"":""False"",""PRINT_PREVIEW"":""False"",""Use3SerialFacturaID"":""False"",""F3_Txt"":""VO."",""F2_Txt"":""VP."",""CompanyName"":""DEMO"",""CompanyName2"":"""",""CIF_text"":""CIF:"",""TaxNo"":""demo"",""Adress"":"""",""City"":"""",""Region"":"""",""PostalCode"":"""",""Phone"":"""",""Fax"":"""",""foot_txt"":"""",""foot_txt2"":"""",""foot_txt3"":"""",""DateFormat"":""0"",""OrderA4PrnFoot"":""False"",""ReportA4_withPayMode"":""False"",""A4withClientContactName"":""False"",""PrintTicketLang1"":""0"",""MainSaleDiamelBits"":""2"",""TicketCantDemil"":""False"",""A4AlbarabPrintHead"":""False"",""Order_Customer"":""False"",""orders_PicCol_show"":""False"",""OrdersDtoDto2"":""False"",""OrdersImp2Codes"":""False"",""PuchaseInputPreBarcode"":""False"",""Use3Units"":""False"",""DoubleUnits"":""False"",""OrderPeditoCONiva"":""False"",""DebugDispSQL"":""False"",""OrderSaveTime"":""True"",""DiamelBits"":""2"",""Orders_Cus_FacturaPath"":"""",""OrdersFacturaCobocalleja"":""False"",""PageWidth"":""21"",""PageHeight"":""29.7"",""MarginTop"":""1"",""MarginLeft"":""0.5"",""MarginRight"":""0.5"",""MarginBottom"":""0.5"",""PrinterCookName"":""none"",""AlbaranP"":""1"",""FacturaP"":""1"",""PVS"":""False"",""PDF"":""False"",""AutoExpPDFFilename"":""False"",""ConnectionString"":""" & conn & """}"))
            Using f As New FormExtFuns()
                f.Show()
                f.CheckBoxPDF.Checked = False
                f.打印服务器ToolStripMenuItem.PerformClick()
                Dim until = Now.AddSeconds(60)
                While Now < until AndAlso Not (MsSQL.SQL_quiry1("SELECT Code FROM TaskList", True) = "done" AndAlso
                        MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Sys_log_All WHERE OrderID = 7301 AND Employye LIKE N'%打印A4结束'", True) = "1")
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
            End Using
            Assert.Equal("done", MsSQL.SQL_quiry1("SELECT Code FROM TaskList", True))
            Assert.Equal("1", MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Sys_log_All WHERE OrderID = 7301 AND Employye LIKE N'%打印A4开始'", True))
            ' the A4 form filled the report from the order and rendered its pages for the printer
            Assert.NotEmpty(Directory.GetFiles(pages, "*-7301-*"))
        Finally
            DORVOLIO.My.MySettings.Default.cfgs = ""
            DORVOLIO.My.MySettings.Default.Save()
            Try
                Process.GetProcessById(pid).Kill()
            Catch ex As ArgumentException
            End Try
            Try
                Directory.Delete(data, True)
                For Each page In Directory.GetFiles(pages, "*-7301-*")
                    File.Delete(page)
                Next
            Catch ex As IOException
            End Try
        End Try
    End Sub
End Class
