Imports System.IO
Imports DORVOLIO.vb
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
End Class
