Imports System.IO
Imports System.Xml.Linq
Imports DORVOLIO.Services
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection

' 016's Italian e-invoice (FatturaPA XML) of a sale, as the sale screen's 其他功能 > 导出XML文件 calls it, after the
' program's start (App.Main), on the program's schema in the SQL Server stand-in.
Public Class EInvoiceXmlTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _cs As String

    Public Sub New(server As SqlServerStandIn)
        _cs = server.ConnectionString("einvoice027")
        MsSQL.ConnectionString = _cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        Using con As New SqlClient.SqlConnection(_cs)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' A sale of 2 × 4.50 and 3 × 1.20 at 22 % for a customer with a tax number: the file holds both lines (the names
    ''' without their Chinese characters) and the taxable amount and tax of the sale.
    ''' </summary>
    <Fact>
    Public Sub ASaleOfTwoLinesForACustomerWithATaxNumberIsExportedWithItsLinesAndTotals()
        MsSQL.SQL_quiry1("INSERT INTO Customers (CompanyName, Address, City, Region, PostalCode, TaxNumber, TaxNumberAtt, Country) VALUES (N'ROSSI SRL', N'VIA ROMA 1', N'MILANO', N'MI', N'20100', N'01234567890', N'ABC1234', N'IT')")
        MsSQL.SQL_quiry1("INSERT INTO Orders (OrderDate, Status, FacturaID, CustomerID, PayMode, SubTotal) VALUES ('2026-12-14', N'已结账', 1001, 2, N'Dinero.', 15.37)")
        MsSQL.SQL_quiry1("INSERT INTO [Order Details] (OrderID, ProductName, Tax, Quantity, PriceBase, Discount) VALUES (1, N'CAFFE 250G 咖啡', 0.22, 2, 9.00, 0), (1, N'LATTE 1L 牛奶', 0.22, 3, 3.60, 0)")
        Dim dir = Path.Combine(Path.GetTempPath(), "xml-" & Guid.NewGuid().ToString("N"))
        tienda_Sql.App.serviceProvider.GetRequiredService(Of GlobalValue)().appSetting.AfterCheckoutExportPath = dir
        ' A message box of the export (its errors) is closed, so that the test ends with no file rather than waiting.
        Dim close As New Timer With {.Interval = 200}
        AddHandler close.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       f.Close()
                                   Next
                               End Sub
        close.Start()
        Try
            Dim file = DORVOLIO.ClassExpToFile.意大利导出XML("1", _cs, False, {"TIENDA SRL", "09876543210", "", "VIA VERDI 2", "20121", "MILANO", "MI", "IT", "", "", "", ""})
            Assert.Equal(Path.Combine(dir, "XML", "IT09876543210_1001_.xml"), file)
            Dim body = XDocument.Load(file).Root.Element("FatturaElettronicaBody").Element("DatiBeniServizi")
            Dim lines = body.Elements("DettaglioLinee").ToList()
            Assert.Equal({"CAFFE 250G", "LATTE 1L"}, lines.Select(Function(l) l.Element("Descrizione").Value))
            Assert.Equal({4.5D, 1.2D}, lines.Select(Function(l) CDec(Val(l.Element("PrezzoUnitario").Value))))
            Assert.Equal({9D, 3.6D}, lines.Select(Function(l) CDec(Val(l.Element("PrezzoTotale").Value))))
            Assert.Equal(12.6D, CDec(Val(body.Element("DatiRiepilogo").Element("ImponibileImporto").Value)))
            Assert.Equal(2.77D, CDec(Val(body.Element("DatiRiepilogo").Element("Imposta").Value)))
        Finally
            close.Dispose()
            If Directory.Exists(dir) Then Directory.Delete(dir, True)
        End Try
    End Sub
End Class
