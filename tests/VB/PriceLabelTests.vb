Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' The price label screens (FormBarcodeExpress, FormBarcodeExpressPro) print a product found by its barcode to an ESC/POS
' printer listening on this machine, on the program's schema in the SQL Server stand-in.
Public Class PriceLabelTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        Dim cs = server.ConnectionString("label027t")
        ModuleMain.ConPublic = New SqlClient.SqlConnection(cs)
        MsSQL.ConnectionString = cs
        Global.My.MySettings.Default.ConnectionString = cs
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) = "" Then
            server.LoadSchema("label027t", "INSERT INTO Products (UserCode, BarCode, ProductName, UnitPrice) VALUES (N'P7', N'8412345678905', N'Te verde', 2.5); INSERT INTO Products (BarCode, ProductName, UnitPrice) VALUES (N'8412345000417', N'Taza', 1)")
        End If
        Dim state = tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Models.SessionState)()
        state.dbname = "label027t"
        state.connectionString = cs
        tienda_Sql.App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.Connector)().ib连接数据(state.dbname, cs)
    End Sub

    ''' <summary>Clicks 打印 for the barcode with the CODE128 setting as given and the printer setting at a listener here; gives what it got.</summary>
    Private Shared Function 打印(f As Form, code As TextBox, prn As Button, Optional barcode As String = "8412345678905", Optional code128 As Boolean = True) As String
        Dim port As Integer
        Dim received = MissingFormsTests.打印机(port, "iso-8859-1")
        Try
            Global.My.MySettings.Default.DirectPrint_Port = "127.0.0.1:" & port
            Global.My.MySettings.Default.BarcodeExpressCode128 = code128
            Global.My.MySettings.Default.BarcodeExpressTypePro = False
            f.Show()
            code.Text = barcode
            prn.PerformClick()
            Assert.True(received.Wait(5000))
            Return received.Result
        Finally
            f.Close()
        End Try
    End Function

    ' CODE128: GS h sets the bars' height, GS k 73 prints them from the "{B" code set and the code.
    <Fact>
    Public Sub A_CODE128_label_sends_the_height_and_the_barcode()
        Global.My.MySettings.Default.BarcodeExpH = 50
        Dim f As New FormBarcodeExpress()
        Dim sent = 打印(f, f.TextBoxBarcode, f.ButtonPrn)
        Assert.Contains(ChrW(29) & "h" & ChrW(50) & ChrW(29) & "k" & ChrW(73) & ChrW(15) & "{B8412345678905", sent)
    End Sub

    ' 设置 > 测试 writes its sample label, a CODE128 barcode among them, to the file it hands the shared printer.
    <Fact>
    Public Sub The_test_label_prints_its_CODE128_barcode()
        Dim file = Path.Combine(Path.GetTempPath(), "RennonoPOS", "prnfile.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.Delete(file)
        Using f As New FormBarcodeExpress()
            f.Show()
            f.TextBoxBarcode.Text = "8412345678905"
            f.TabControl1.SelectedTab = f.TabPage2
            f.Button1.PerformClick()
        End Using
        Assert.Contains(ChrW(29) & "k" & ChrW(73) & ChrW(15) & "{B8412345678905", IO.File.ReadAllText(file, Text.Encoding.GetEncoding("GB2312")))
    End Sub

    <Fact>
    Public Sub A_CODE128_label_of_the_pro_screen_sends_the_height_and_the_barcode()
        Dim f As New FormBarcodeExpressPro()
        Dim sent = 打印(f, f.TextBoxBarcode, f.ButtonPrn)
        Assert.Contains(ChrW(29) & "h" & ChrW(60) & ChrW(29) & "k" & ChrW(73) & ChrW(15) & "{B8412345678905", sent)
    End Sub

    ' With CODE128 off the 13 digits go out whole as CODE39 (GS k 4, ended by NUL), on either screen.
    <Fact>
    Public Sub A_label_with_CODE128_off_sends_the_thirteen_digits_as_CODE39()
        Dim f As New FormBarcodeExpress()
        Assert.Contains(ChrW(29) & "k" & ChrW(4) & "8412345678905" & ChrW(0), 打印(f, f.TextBoxBarcode, f.ButtonPrn, code128:=False))
        Dim pro As New FormBarcodeExpressPro()
        Assert.Contains(ChrW(29) & "k" & ChrW(4) & "8412345678905" & ChrW(0), 打印(pro, pro.TextBoxBarcode, pro.ButtonPrn, code128:=False))
    End Sub

    ' The pro screen's label of a product with no user code prints, its title line empty.
    <Fact>
    Public Sub The_pro_screen_prints_a_product_with_no_user_code()
        Dim f As New FormBarcodeExpressPro()
        Assert.Contains("{B8412345000417", 打印(f, f.TextBoxBarcode, f.ButtonPrn, "8412345000417"))
    End Sub

    ' 专用条码打印机 > 设置: the label's height and the product name's height are two settings.
    <Fact>
    Public Sub The_TSC_label_height_and_the_name_height_are_kept_apart()
        Dim s = Global.My.MySettings.Default
        Using f As New FormTSC()
            f.Show()
            f.NumericUpDown7.Value = 30
            f.NumericUpDown10.Value = 12
        End Using
        Assert.Equal(30D, s.tscH)
        s.tscH = 24
    End Sub
End Class
