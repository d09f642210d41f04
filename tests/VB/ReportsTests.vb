Imports System.IO
Imports DORVOLIO.vb
Imports Microsoft.Extensions.DependencyInjection
Imports tienda_Sql

' 027's reports (FormAdvReport, FormEmployeeComisions3ed …), on the program's schema (Data/jalvitia.sql)
' in the SQL Server stand-in.
Public Class ReportsTests
    Implements IClassFixture(Of SqlServerStandIn)

    Public Sub New(server As SqlServerStandIn)
        If tienda_Sql.App.serviceProvider Is Nothing Then tienda_Sql.App.Main()
        ModuleMain.ConPublic = New SqlClient.SqlConnection(server.ConnectionString("reports027"))
        MsSQL.ConnectionString = ModuleMain.ConPublic.ConnectionString
        If MsSQL.SQL_quiry1("SELECT COUNT(*) FROM Employees", True) <> "" Then Return
        Using con As New SqlClient.SqlConnection(MsSQL.ConnectionString)
            con.Open()
            Call New SqlClient.SqlCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "jalvitia.sql")), con).ExecuteNonQuery()
        End Using
        For Each stmt In {
            "INSERT INTO Categories (CategoryName) VALUES (N'Fruta')",
            "INSERT INTO Categories (CategoryName) VALUES (N'Pan')",
            "INSERT INTO Products (UserCode, ProductName, CategoryID) SELECT N'A1', N'Piña', CategoryID FROM Categories WHERE CategoryName = N'Fruta'",
            "INSERT INTO Products (UserCode, ProductName, CategoryID) SELECT N'B2', N'Pan', CategoryID FROM Categories WHERE CategoryName = N'Pan'",
            "INSERT INTO Config (UserID, UserPW, fjson) VALUES (N'eva', N'', N'{}')",
            "INSERT INTO Config (UserID, UserPW) VALUES (N'luis', N'')",
            "INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, SubTotal, Receivd, ETotal, ECTotal) VALUES (2, '2026-03-10T10:00:00', N'已结账', 1, 20, 20, 20, 2)",
            "INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, SubTotal, Receivd, ETotal, ECTotal) VALUES (2, '2026-03-12T10:00:00', N'已结账', 2, 30, 10, 30, 3)",
            "INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, SubTotal, Receivd, ETotal, ECTotal) VALUES (3, '2026-03-11T10:00:00', N'已结账', 3, 50, 50, 50, 5)",
            "INSERT INTO Orders (EmployeeID, OrderDate, Status, FacturaID, SubTotal, Receivd, ETotal, ECTotal) VALUES (2, '2026-04-02T10:00:00', N'已结账', 4, 70, 70, 70, 7)",
            "INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES (1, 1, 2.5, 8, 0)",
            "INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES (2, 2, 1, 30, 0)",
            "INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES (3, 1, 5, 10, 0)",
            "INSERT INTO [Order Details] (OrderID, ProductID, UnitPrice, Quantity, Discount) VALUES (4, 2, 1, 70, 0)"}
            MsSQL.SQL_quiry1(stmt)
        Next
    End Sub

    <Fact>
    Public Sub The_advanced_report_sums_the_sales_of_a_date_range_by_category()
        Using report As New FormAdvReport
            report.Show()
            report.UcTwoDates1.DateTimePickerMonthF.Value = New Date(2026, 3, 1)
            report.UcTwoDates1.DateTimePickerMonthF_end.Value = New Date(2026, 3, 31)
            report.类别排行ToolStripMenuItem.PerformClick()
            Dim sales = report.Sales_by_CategoryDataGridView.Rows.Cast(Of DataGridViewRow).ToDictionary(
                Function(r) Convert.ToString(r.Cells("GCategoryName").Value), Function(r) Convert.ToDecimal(r.Cells("GTotal").Value))
            ' April's bread is out of the range.
            Assert.Equal(70D, sales("Fruta"))
            Assert.Equal(30D, sales("Pan"))
        End Using
    End Sub

    <Fact>
    Public Sub The_commission_report_totals_each_employees_commissions_and_lists_his_orders()
        ' A user with the month report right (without it the dates reach back seven days only).
        AuthoritysOld.ReportMonth = True
        Using report As New FormEmployeeComisions3ed
            report.Show()
            ' The report's licence is asked of the maker's server (this machine here): refused, the demo runs.
            Assert.Contains("ver demo", report.Text)
            report.UcSelectDatetime1.DateTimePickerMonthF.Value = New Date(2026, 3, 1)
            report.UcSelectDatetime1.DateTimePickerMonthF_end.Value = New Date(2026, 3, 31)
            report.ButtonOrderMonthF.PerformClick()
            Dim 合计 = report._EmployeeCommissionTotalDataGridView.Rows.Cast(Of DataGridViewRow).ToDictionary(
                Function(r) Convert.ToString(r.Cells("UserID").Value), Function(r) Convert.ToDecimal(r.Cells("ECTotal").Value))
            Assert.Equal(5D, 合计("eva"))
            Assert.Equal(5D, 合计("luis"))
            Assert.Equal(10D, Convert.ToDecimal(report._EmployeeCommissionGranTotalDataGridView.Rows(0).Cells("ECTotal").Value))
            ' The employee's tab: eva (the one with commission settings) and her March orders.
            report.TabControl1.SelectedIndex = 1
            Dim 单据 = report.EmployeeCommissionDataGridView.Rows.Cast(Of DataGridViewRow).ToList()
            Assert.Equal({1, 2}, 单据.Select(Function(r) Convert.ToInt32(r.Cells("OrderID").Value)).ToArray())
            Assert.Equal(20D, Convert.ToDecimal(单据(1).Cells("NeedPay").Value))
            Assert.Equal(5D, Convert.ToDecimal(report.dgvOneEmployeeCommissionTotal.Rows(0).Cells("ECTotal").Value))
        End Using
    End Sub
    <Fact>
    Public Sub The_Sage_import_makes_a_purchase_of_the_files_lines()
        Dim dir = Path.Combine(Path.GetTempPath(), "sage027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' Column 0 the code, 6 the quantity, 11 the line's total.
        File.WriteAllLines(Path.Combine(dir, "compra.csv"), {"code,b,c,d,e,f,qty,h,i,j,k,total", "A1,,,,,,8,,,,,24", "B2,,,,,,10,,,,,5"})
        Dim s = Global.My.MySettings.Default
        Dim before = s.cus01Dir
        Try
            s.cus01Dir = dir
            tienda_Sql.App.连接数据(ModuleMain.ConPublic.ConnectionString)
            Using import = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormSageMain)()
                import.isSilent = True
                import.Show()
                import.全自动导入ToolStripMenuItem.PerformClick()
            End Using
        Finally
            s.cus01Dir = before
        End Try
        Dim id = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Purchase", True)
        Assert.Equal("服务中", MsSQL.SQL_quiry1("SELECT Status FROM Purchase WHERE OrderID = " & id, True))
        Assert.Equal(3D, Convert.ToDecimal(MsSQL.SQL_quiry1("SELECT UnitPrice FROM [Purchase Details] WHERE UserCode = N'A1' AND OrderID = " & id, True)))
        Assert.Equal(0.5D, Convert.ToDecimal(MsSQL.SQL_quiry1("SELECT UnitPrice FROM [Purchase Details] WHERE UserCode = N'B2' AND OrderID = " & id, True)))
        ' A file imported whole goes to DONE.
        Assert.True(File.Exists(Path.Combine(dir, "DONE", "compra.csv")))
    End Sub
    <Fact>
    Public Sub The_Sage_import_moves_a_file_with_a_failed_line_and_lists_the_line()
        Dim dir = Path.Combine(Path.GetTempPath(), "sage027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' A1 is a product, Z9 none: its line fails.
        File.WriteAllLines(Path.Combine(dir, "compra.csv"), {"code,b,c,d,e,f,qty,h,i,j,k,total", "A1,,,,,,8,,,,,24", "Z9,,,,,,2,,,,,4"})
        Dim s = Global.My.MySettings.Default
        Dim before = s.cus01Dir
        Dim errors = ""
        Try
            s.cus01Dir = dir
            tienda_Sql.App.连接数据(ModuleMain.ConPublic.ConnectionString)
            Using import = tienda_Sql.App.serviceProvider.GetRequiredService(Of FormSageMain)()
                import.isSilent = True
                import.Show()
                import.全自动导入ToolStripMenuItem.PerformClick()
                errors = String.Join(";", import.ListBoxError.Items.Cast(Of Object))
            End Using
        Finally
            s.cus01Dir = before
        End Try
        ' Left in the folder, the next batch run imported A1 again into a new purchase.
        Assert.True(File.Exists(Path.Combine(dir, "DONE", "compra.csv")))
        Assert.Contains("Z9", errors)
    End Sub
    <Fact>
    Public Sub The_main_menus_advanced_report_opens_the_advanced_report()
        Assert.True(FormLogin.登录("admin", ""))
        Dim menu = Global.My.MyProject.Forms.FormMainMenu
        menu.Show()
        menu.Rights()
        menu.btnFormReportAdvance.PerformClick()
        Dim report = Application.OpenForms.OfType(Of FormAdvReport)().FirstOrDefault()
        Assert.NotNull(report)
        report.Close()
        menu.Close()
    End Sub
    <Fact>
    Public Sub The_cus01_import_makes_an_order_of_the_shops_sale_with_its_customer_and_details()
        Dim dir = Path.Combine(Path.GetTempPath(), "cus01027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.WriteAllLines(Path.Combine(dir, "ventas.csv"), {
            "id,bill,name,phone,email,street,street2,city,state,zip,note,a,b,c,code,qty,model",
            "7,W100,Ana Gil,600100200,ana@mail.example,Calle Mayor,1,Madrid,Madrid,28001,,,,desc,A1,2,M"})
        Dim s = Global.My.MySettings.Default
        Dim before = s.cus01Dir
        Try
            s.cus01Dir = dir
            Using import As New FormCus01Main
                import.isSilent = True
                import.Show()
                import.全自动导入ToolStripMenuItem.PerformClick()
            End Using
        Finally
            s.cus01Dir = before
        End Try
        Dim id = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark LIKE N'%W100%'", True)
        Assert.Equal("服务中", MsSQL.SQL_quiry1("SELECT Status FROM Orders WHERE OrderID = " & id, True))
        Assert.Equal("Ana Gil", MsSQL.SQL_quiry1("SELECT Customers.CompanyName FROM Orders INNER JOIN Customers ON Orders.CustomerID = Customers.CustomerID WHERE OrderID = " & id, True))
        ' The order's fjson keeps what the import set first (ExUKEY) beside the sale's details added after (Remark, row).
        Dim fjson = Newtonsoft.Json.Linq.JObject.Parse(MsSQL.SQL_quiry1("SELECT fjson FROM Orders WHERE OrderID = " & id, True))
        Assert.Equal("W100", fjson("ExUKEY").ToString())
        Assert.Contains("Ana Gil", fjson("row").ToString())
        Assert.Contains("Calle Mayor", fjson("Remark").ToString())
    End Sub
    <Fact>
    Public Sub The_Amazon_import_makes_an_order_of_each_shipped_sale()
        Dim dir = Path.Combine(Path.GetTempPath(), "amazon027-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim cols = Enumerable.Range(0, 29).Select(Function(i) "c" & i).ToArray()
        cols(0) = "amazon-order-id"
        ' 2 x A1 at 5 with 1 of postage: 3 each; 6 the sales channel (the customer), 14 the status.
        Dim row = Enumerable.Repeat("", 29).ToArray()
        row(0) = "402-7" : row(6) = "Amazon.es" : row(10) = "Piña" : row(11) = "A1" : row(14) = "Shipped"
        row(15) = "2" : row(16) = "EUR" : row(17) = "5" : row(19) = "1" : row(25) = "Madrid"
        File.WriteAllLines(Path.Combine(dir, "pedidos.csv"), {String.Join(",", cols), String.Join(",", row)})
        Dim s = Global.My.MySettings.Default
        Dim before = s.AmazonDir
        Try
            s.AmazonDir = dir
            Using import As New FormAmzonMain
                import.isSilent = True
                import.Show()
                import.全自动导入ToolStripMenuItem.PerformClick()
            End Using
        Finally
            s.AmazonDir = before
        End Try
        Dim id = MsSQL.SQL_quiry1("SELECT MAX(OrderID) FROM Orders WHERE Remark LIKE N'%402-7%'", True)
        Assert.Equal("Amazon.es", MsSQL.SQL_quiry1("SELECT Customers.CompanyName FROM Orders INNER JOIN Customers ON Orders.CustomerID = Customers.CustomerID WHERE OrderID = " & id, True))
        Assert.Equal(2D, Convert.ToDecimal(MsSQL.SQL_quiry1("SELECT Quantity FROM [Order Details] WHERE OrderID = " & id, True)))
        Assert.Equal(3D, Convert.ToDecimal(MsSQL.SQL_quiry1("SELECT UnitPrice FROM [Order Details] WHERE OrderID = " & id, True)))
        Assert.True(File.Exists(Path.Combine(dir, "DONE", "pedidos.csv")))
    End Sub
End Class
